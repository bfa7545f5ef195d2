<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInventoryRpt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInventoryRpt))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.components = New System.ComponentModel.Container()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrevious = New DevExpress.XtraEditors.SimpleButton()
        Me.lblReportName = New System.Windows.Forms.Label()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLocation = New DevExpress.XtraTab.XtraTabPage()
        Me.groupStorage = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllStorage = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGetStorage = New DevExpress.XtraEditors.SimpleButton()
        Me.txtStorage = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.groupLocation = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllLocations = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGetLocation = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLocation = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.tabAssignments = New DevExpress.XtraTab.XtraTabPage()
        Me.groupClasses = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllClasses = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGetClasses = New DevExpress.XtraEditors.SimpleButton()
        Me.txtClasses = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.groupAccounts = New DevExpress.XtraEditors.GroupControl()
        Me.btnAllAccounts = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGetAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAccount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.tabCosts = New DevExpress.XtraTab.XtraTabPage()
        Me.groupCosts = New DevExpress.XtraEditors.GroupControl()
        Me.ckIgnoreCosts = New DevExpress.XtraEditors.CheckEdit()
        Me.calcHigher = New DevExpress.XtraEditors.CalcEdit()
        Me.calcLower = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.tabSort = New DevExpress.XtraTab.XtraTabPage()
        Me.groupSort = New DevExpress.XtraEditors.GroupControl()
        Me.cboSortBy = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabLocation.SuspendLayout()
        CType(Me.groupStorage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupStorage.SuspendLayout()
        CType(Me.txtStorage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupLocation.SuspendLayout()
        CType(Me.txtLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAssignments.SuspendLayout()
        CType(Me.groupClasses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupClasses.SuspendLayout()
        CType(Me.txtClasses.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupAccounts.SuspendLayout()
        CType(Me.txtAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCosts.SuspendLayout()
        CType(Me.groupCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupCosts.SuspendLayout()
        CType(Me.ckIgnoreCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcHigher.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcLower.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSort.SuspendLayout()
        CType(Me.groupSort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupSort.SuspendLayout()
        CType(Me.cboSortBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(412, 315)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem1.Text = "Cancel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Closes this Wizard without saving any changes"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCancel.SuperTip = SuperToolTip1
        Me.btnCancel.TabIndex = 10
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
        Me.btnAccept.Location = New System.Drawing.Point(238, 315)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem2.Text = "Save and Close"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save changes to the database and closes this Wizard."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAccept.SuperTip = SuperToolTip2
        Me.btnAccept.TabIndex = 9
        Me.btnAccept.Text = "Accept"
        '
        'btnNext
        '
        Me.btnNext.ImageIndex = 1
        Me.btnNext.ImageList = Me.LargeImages
        Me.btnNext.Location = New System.Drawing.Point(125, 315)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem3.Text = "Move Next"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selects the next tab."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnNext.SuperTip = SuperToolTip3
        Me.btnNext.TabIndex = 8
        Me.btnNext.Text = "Next"
        '
        'btnPrevious
        '
        Me.btnPrevious.Enabled = False
        Me.btnPrevious.ImageIndex = 0
        Me.btnPrevious.ImageList = Me.LargeImages
        Me.btnPrevious.Location = New System.Drawing.Point(22, 315)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem4.Text = "Move Previous"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Selects the previous tab."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnPrevious.SuperTip = SuperToolTip4
        Me.btnPrevious.TabIndex = 7
        Me.btnPrevious.Text = "Previous"
        '
        'lblReportName
        '
        Me.lblReportName.AutoSize = True
        Me.lblReportName.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReportName.ImageIndex = 4
        Me.lblReportName.ImageList = Me.LargeImages
        Me.lblReportName.Location = New System.Drawing.Point(23, 9)
        Me.lblReportName.Name = "lblReportName"
        Me.lblReportName.Size = New System.Drawing.Size(220, 29)
        Me.lblReportName.TabIndex = 6
        Me.lblReportName.Text = "     Report Wizard"
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(22, 58)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabLocation
        Me.TabControl.Size = New System.Drawing.Size(487, 242)
        Me.TabControl.TabIndex = 11
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLocation, Me.tabAssignments, Me.tabCosts, Me.tabSort})
        '
        'tabLocation
        '
        Me.tabLocation.Controls.Add(Me.groupStorage)
        Me.tabLocation.Controls.Add(Me.groupLocation)
        Me.tabLocation.Name = "tabLocation"
        Me.tabLocation.Size = New System.Drawing.Size(481, 214)
        Me.tabLocation.Text = "Location"
        '
        'groupStorage
        '
        Me.groupStorage.Controls.Add(Me.btnAllStorage)
        Me.groupStorage.Controls.Add(Me.btnGetStorage)
        Me.groupStorage.Controls.Add(Me.txtStorage)
        Me.groupStorage.Controls.Add(Me.LabelControl1)
        Me.groupStorage.Location = New System.Drawing.Point(18, 115)
        Me.groupStorage.Name = "groupStorage"
        Me.groupStorage.Size = New System.Drawing.Size(445, 78)
        Me.groupStorage.TabIndex = 3
        Me.groupStorage.Text = "Storage Location"
        '
        'btnAllStorage
        '
        Me.btnAllStorage.Location = New System.Drawing.Point(352, 34)
        Me.btnAllStorage.Name = "btnAllStorage"
        Me.btnAllStorage.Size = New System.Drawing.Size(47, 18)
        Me.btnAllStorage.TabIndex = 11
        Me.btnAllStorage.Text = "Use All"
        '
        'btnGetStorage
        '
        Me.btnGetStorage.Location = New System.Drawing.Point(299, 34)
        Me.btnGetStorage.Name = "btnGetStorage"
        Me.btnGetStorage.Size = New System.Drawing.Size(47, 18)
        Me.btnGetStorage.TabIndex = 10
        Me.btnGetStorage.Text = "Select"
        '
        'txtStorage
        '
        Me.txtStorage.EditValue = "Use All"
        Me.txtStorage.Location = New System.Drawing.Point(145, 34)
        Me.txtStorage.Name = "txtStorage"
        Me.txtStorage.Properties.ReadOnly = True
        Me.txtStorage.Size = New System.Drawing.Size(144, 20)
        Me.txtStorage.TabIndex = 9
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(41, 37)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Storage:"
        '
        'groupLocation
        '
        Me.groupLocation.Controls.Add(Me.btnAllLocations)
        Me.groupLocation.Controls.Add(Me.btnGetLocation)
        Me.groupLocation.Controls.Add(Me.txtLocation)
        Me.groupLocation.Controls.Add(Me.LabelControl3)
        Me.groupLocation.Location = New System.Drawing.Point(18, 21)
        Me.groupLocation.Name = "groupLocation"
        Me.groupLocation.Size = New System.Drawing.Size(445, 78)
        Me.groupLocation.TabIndex = 2
        Me.groupLocation.Text = "Physical Location"
        '
        'btnAllLocations
        '
        Me.btnAllLocations.Location = New System.Drawing.Point(352, 34)
        Me.btnAllLocations.Name = "btnAllLocations"
        Me.btnAllLocations.Size = New System.Drawing.Size(47, 18)
        Me.btnAllLocations.TabIndex = 11
        Me.btnAllLocations.Text = "Use All"
        '
        'btnGetLocation
        '
        Me.btnGetLocation.Location = New System.Drawing.Point(299, 34)
        Me.btnGetLocation.Name = "btnGetLocation"
        Me.btnGetLocation.Size = New System.Drawing.Size(47, 18)
        Me.btnGetLocation.TabIndex = 10
        Me.btnGetLocation.Text = "Select"
        '
        'txtLocation
        '
        Me.txtLocation.EditValue = "Use All"
        Me.txtLocation.Location = New System.Drawing.Point(145, 34)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Properties.ReadOnly = True
        Me.txtLocation.Size = New System.Drawing.Size(144, 20)
        Me.txtLocation.TabIndex = 9
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(41, 37)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Locations:"
        '
        'tabAssignments
        '
        Me.tabAssignments.Controls.Add(Me.groupClasses)
        Me.tabAssignments.Controls.Add(Me.groupAccounts)
        Me.tabAssignments.Name = "tabAssignments"
        Me.tabAssignments.Size = New System.Drawing.Size(481, 214)
        Me.tabAssignments.Text = "Assignments"
        '
        'groupClasses
        '
        Me.groupClasses.Controls.Add(Me.btnAllClasses)
        Me.groupClasses.Controls.Add(Me.btnGetClasses)
        Me.groupClasses.Controls.Add(Me.txtClasses)
        Me.groupClasses.Controls.Add(Me.LabelControl2)
        Me.groupClasses.Location = New System.Drawing.Point(18, 115)
        Me.groupClasses.Name = "groupClasses"
        Me.groupClasses.Size = New System.Drawing.Size(445, 78)
        Me.groupClasses.TabIndex = 3
        Me.groupClasses.Text = "Classifications"
        '
        'btnAllClasses
        '
        Me.btnAllClasses.Location = New System.Drawing.Point(352, 34)
        Me.btnAllClasses.Name = "btnAllClasses"
        Me.btnAllClasses.Size = New System.Drawing.Size(47, 18)
        Me.btnAllClasses.TabIndex = 11
        Me.btnAllClasses.Text = "Use All"
        '
        'btnGetClasses
        '
        Me.btnGetClasses.Location = New System.Drawing.Point(299, 34)
        Me.btnGetClasses.Name = "btnGetClasses"
        Me.btnGetClasses.Size = New System.Drawing.Size(47, 18)
        Me.btnGetClasses.TabIndex = 10
        Me.btnGetClasses.Text = "Select"
        '
        'txtClasses
        '
        Me.txtClasses.EditValue = "Use All"
        Me.txtClasses.Location = New System.Drawing.Point(145, 34)
        Me.txtClasses.Name = "txtClasses"
        Me.txtClasses.Properties.ReadOnly = True
        Me.txtClasses.Size = New System.Drawing.Size(144, 20)
        Me.txtClasses.TabIndex = 9
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(42, 37)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Classification:"
        '
        'groupAccounts
        '
        Me.groupAccounts.Controls.Add(Me.btnAllAccounts)
        Me.groupAccounts.Controls.Add(Me.btnGetAccount)
        Me.groupAccounts.Controls.Add(Me.txtAccount)
        Me.groupAccounts.Controls.Add(Me.LabelControl4)
        Me.groupAccounts.Location = New System.Drawing.Point(18, 21)
        Me.groupAccounts.Name = "groupAccounts"
        Me.groupAccounts.Size = New System.Drawing.Size(445, 78)
        Me.groupAccounts.TabIndex = 2
        Me.groupAccounts.Text = "Accounts"
        '
        'btnAllAccounts
        '
        Me.btnAllAccounts.Location = New System.Drawing.Point(352, 34)
        Me.btnAllAccounts.Name = "btnAllAccounts"
        Me.btnAllAccounts.Size = New System.Drawing.Size(47, 18)
        Me.btnAllAccounts.TabIndex = 11
        Me.btnAllAccounts.Text = "Use All"
        '
        'btnGetAccount
        '
        Me.btnGetAccount.Location = New System.Drawing.Point(299, 34)
        Me.btnGetAccount.Name = "btnGetAccount"
        Me.btnGetAccount.Size = New System.Drawing.Size(47, 18)
        Me.btnGetAccount.TabIndex = 10
        Me.btnGetAccount.Text = "Select"
        '
        'txtAccount
        '
        Me.txtAccount.EditValue = "Use All"
        Me.txtAccount.Location = New System.Drawing.Point(145, 34)
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.Properties.ReadOnly = True
        Me.txtAccount.Size = New System.Drawing.Size(144, 20)
        Me.txtAccount.TabIndex = 9
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(42, 37)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "Account:"
        '
        'tabCosts
        '
        Me.tabCosts.Controls.Add(Me.groupCosts)
        Me.tabCosts.Name = "tabCosts"
        Me.tabCosts.Size = New System.Drawing.Size(481, 214)
        Me.tabCosts.Text = "Cost Range"
        '
        'groupCosts
        '
        Me.groupCosts.Controls.Add(Me.ckIgnoreCosts)
        Me.groupCosts.Controls.Add(Me.calcHigher)
        Me.groupCosts.Controls.Add(Me.calcLower)
        Me.groupCosts.Controls.Add(Me.LabelControl7)
        Me.groupCosts.Controls.Add(Me.LabelControl6)
        Me.groupCosts.Controls.Add(Me.LabelControl5)
        Me.groupCosts.Location = New System.Drawing.Point(21, 34)
        Me.groupCosts.Name = "groupCosts"
        Me.groupCosts.Size = New System.Drawing.Size(428, 150)
        Me.groupCosts.TabIndex = 0
        Me.groupCosts.Text = "Unit Cost Range"
        '
        'ckIgnoreCosts
        '
        Me.ckIgnoreCosts.EditValue = True
        Me.ckIgnoreCosts.Location = New System.Drawing.Point(155, 114)
        Me.ckIgnoreCosts.Name = "ckIgnoreCosts"
        Me.ckIgnoreCosts.Properties.Caption = "Ignore Unit Costs"
        Me.ckIgnoreCosts.Size = New System.Drawing.Size(136, 19)
        Me.ckIgnoreCosts.TabIndex = 5
        '
        'calcHigher
        '
        Me.calcHigher.Location = New System.Drawing.Point(263, 75)
        Me.calcHigher.Name = "calcHigher"
        Me.calcHigher.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcHigher.Size = New System.Drawing.Size(99, 20)
        Me.calcHigher.TabIndex = 4
        '
        'calcLower
        '
        Me.calcLower.Location = New System.Drawing.Point(39, 75)
        Me.calcLower.Name = "calcLower"
        Me.calcLower.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcLower.Size = New System.Drawing.Size(99, 20)
        Me.calcLower.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(263, 44)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(105, 13)
        Me.LabelControl7.TabIndex = 2
        Me.LabelControl7.Text = "Equal To or Less Than"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(180, 44)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "BUT"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(28, 44)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(121, 13)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "Equal To or Greater Than"
        '
        'tabSort
        '
        Me.tabSort.Controls.Add(Me.groupSort)
        Me.tabSort.Name = "tabSort"
        Me.tabSort.Size = New System.Drawing.Size(481, 214)
        Me.tabSort.Text = "Sort By"
        '
        'groupSort
        '
        Me.groupSort.Controls.Add(Me.cboSortBy)
        Me.groupSort.Location = New System.Drawing.Point(63, 56)
        Me.groupSort.Name = "groupSort"
        Me.groupSort.Size = New System.Drawing.Size(345, 101)
        Me.groupSort.TabIndex = 0
        Me.groupSort.Text = "Sort Report By"
        '
        'cboSortBy
        '
        Me.cboSortBy.Location = New System.Drawing.Point(109, 47)
        Me.cboSortBy.Name = "cboSortBy"
        Me.cboSortBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSortBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSortBy.Size = New System.Drawing.Size(122, 20)
        Me.cboSortBy.TabIndex = 0
        '
        'frmInventoryRpt
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(523, 361)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.lblReportName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInventoryRpt"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Wizard"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabLocation.ResumeLayout(False)
        CType(Me.groupStorage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupStorage.ResumeLayout(False)
        Me.groupStorage.PerformLayout()
        CType(Me.txtStorage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupLocation.ResumeLayout(False)
        Me.groupLocation.PerformLayout()
        CType(Me.txtLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAssignments.ResumeLayout(False)
        CType(Me.groupClasses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupClasses.ResumeLayout(False)
        Me.groupClasses.PerformLayout()
        CType(Me.txtClasses.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupAccounts.ResumeLayout(False)
        Me.groupAccounts.PerformLayout()
        CType(Me.txtAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCosts.ResumeLayout(False)
        CType(Me.groupCosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupCosts.ResumeLayout(False)
        Me.groupCosts.PerformLayout()
        CType(Me.ckIgnoreCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcHigher.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcLower.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSort.ResumeLayout(False)
        CType(Me.groupSort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupSort.ResumeLayout(False)
        CType(Me.cboSortBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents tabLocation As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabAssignments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabCosts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSort As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupStorage As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllStorage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetStorage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtStorage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupLocation As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllLocations As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetLocation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLocation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupClasses As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllClasses As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetClasses As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtClasses As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupAccounts As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllAccounts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetAccount As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAccount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupCosts As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckIgnoreCosts As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents calcHigher As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calcLower As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupSort As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboSortBy As DevExpress.XtraEditors.ComboBoxEdit
End Class
