<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssetWizard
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssetWizard))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.LargeImages = New System.Windows.Forms.ImageList
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrevious = New DevExpress.XtraEditors.SimpleButton
        Me.lblReportName = New System.Windows.Forms.Label
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl
        Me.tabLocation = New DevExpress.XtraTab.XtraTabPage
        Me.groupBuilding = New DevExpress.XtraEditors.GroupControl
        Me.btnAllBuildings = New DevExpress.XtraEditors.SimpleButton
        Me.btnGetBuilding = New DevExpress.XtraEditors.SimpleButton
        Me.txtBuilding = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.groupLocation = New DevExpress.XtraEditors.GroupControl
        Me.btnAllLocations = New DevExpress.XtraEditors.SimpleButton
        Me.btnGetLocation = New DevExpress.XtraEditors.SimpleButton
        Me.txtLocation = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.tabAssignments = New DevExpress.XtraTab.XtraTabPage
        Me.groupClasses = New DevExpress.XtraEditors.GroupControl
        Me.btnAllClasses = New DevExpress.XtraEditors.SimpleButton
        Me.btnGetClasses = New DevExpress.XtraEditors.SimpleButton
        Me.txtClasses = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.groupAccounts = New DevExpress.XtraEditors.GroupControl
        Me.btnAllAccounts = New DevExpress.XtraEditors.SimpleButton
        Me.btnGetAccount = New DevExpress.XtraEditors.SimpleButton
        Me.txtAccount = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.tabResources = New DevExpress.XtraTab.XtraTabPage
        Me.GroupMaker = New DevExpress.XtraEditors.GroupControl
        Me.btnAllMakers = New DevExpress.XtraEditors.SimpleButton
        Me.btnGetMaker = New DevExpress.XtraEditors.SimpleButton
        Me.txtMaker = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.groupAssignedTo = New DevExpress.XtraEditors.GroupControl
        Me.btnAllAssignments = New DevExpress.XtraEditors.SimpleButton
        Me.btnGetAssignment = New DevExpress.XtraEditors.SimpleButton
        Me.txtAssignment = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.tabSort = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit
        Me.groupSort = New DevExpress.XtraEditors.GroupControl
        Me.cboSortBy = New DevExpress.XtraEditors.ComboBoxEdit
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabLocation.SuspendLayout()
        CType(Me.groupBuilding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBuilding.SuspendLayout()
        CType(Me.txtBuilding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tabResources.SuspendLayout()
        CType(Me.GroupMaker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupMaker.SuspendLayout()
        CType(Me.txtMaker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAssignedTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupAssignedTo.SuspendLayout()
        CType(Me.txtAssignment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSort.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnCancel.Location = New System.Drawing.Point(401, 315)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem1.Text = "Cancel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Closes this Wizard without saving any changes"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCancel.SuperTip = SuperToolTip1
        Me.btnCancel.TabIndex = 15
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
        Me.btnAccept.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnAccept.ImageIndex = 3
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(227, 315)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem2.Text = "Save and Close"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save changes to the database and closes this Wizard."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAccept.SuperTip = SuperToolTip2
        Me.btnAccept.TabIndex = 14
        Me.btnAccept.Text = "Accept"
        '
        'btnNext
        '
        Me.btnNext.ImageIndex = 1
        Me.btnNext.ImageList = Me.LargeImages
        Me.btnNext.Location = New System.Drawing.Point(114, 315)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem3.Text = "Move Next"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selects the next tab."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnNext.SuperTip = SuperToolTip3
        Me.btnNext.TabIndex = 13
        Me.btnNext.Text = "Next"
        '
        'btnPrevious
        '
        Me.btnPrevious.Enabled = False
        Me.btnPrevious.ImageIndex = 0
        Me.btnPrevious.ImageList = Me.LargeImages
        Me.btnPrevious.Location = New System.Drawing.Point(11, 315)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem4.Text = "Move Previous"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Selects the previous tab."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnPrevious.SuperTip = SuperToolTip4
        Me.btnPrevious.TabIndex = 12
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
        Me.lblReportName.Size = New System.Drawing.Size(220, 29)
        Me.lblReportName.TabIndex = 11
        Me.lblReportName.Text = "     Report Wizard"
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(11, 55)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabLocation
        Me.TabControl.Size = New System.Drawing.Size(487, 242)
        Me.TabControl.TabIndex = 16
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLocation, Me.tabAssignments, Me.tabResources, Me.tabSort})
        '
        'tabLocation
        '
        Me.tabLocation.Controls.Add(Me.groupBuilding)
        Me.tabLocation.Controls.Add(Me.groupLocation)
        Me.tabLocation.Name = "tabLocation"
        Me.tabLocation.Size = New System.Drawing.Size(481, 214)
        Me.tabLocation.Text = "Location"
        '
        'groupBuilding
        '
        Me.groupBuilding.Controls.Add(Me.btnAllBuildings)
        Me.groupBuilding.Controls.Add(Me.btnGetBuilding)
        Me.groupBuilding.Controls.Add(Me.txtBuilding)
        Me.groupBuilding.Controls.Add(Me.LabelControl1)
        Me.groupBuilding.Location = New System.Drawing.Point(18, 115)
        Me.groupBuilding.Name = "groupBuilding"
        Me.groupBuilding.Size = New System.Drawing.Size(445, 78)
        Me.groupBuilding.TabIndex = 3
        Me.groupBuilding.Text = "Building"
        '
        'btnAllBuildings
        '
        Me.btnAllBuildings.Location = New System.Drawing.Point(352, 34)
        Me.btnAllBuildings.Name = "btnAllBuildings"
        Me.btnAllBuildings.Size = New System.Drawing.Size(47, 18)
        Me.btnAllBuildings.TabIndex = 11
        Me.btnAllBuildings.Text = "Use All"
        '
        'btnGetBuilding
        '
        Me.btnGetBuilding.Location = New System.Drawing.Point(299, 34)
        Me.btnGetBuilding.Name = "btnGetBuilding"
        Me.btnGetBuilding.Size = New System.Drawing.Size(47, 18)
        Me.btnGetBuilding.TabIndex = 10
        Me.btnGetBuilding.Text = "Select"
        '
        'txtBuilding
        '
        Me.txtBuilding.EditValue = "Use All"
        Me.txtBuilding.Location = New System.Drawing.Point(145, 34)
        Me.txtBuilding.Name = "txtBuilding"
        Me.txtBuilding.Properties.ReadOnly = True
        Me.txtBuilding.Size = New System.Drawing.Size(144, 20)
        Me.txtBuilding.TabIndex = 9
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
        'tabResources
        '
        Me.tabResources.Controls.Add(Me.GroupMaker)
        Me.tabResources.Controls.Add(Me.groupAssignedTo)
        Me.tabResources.Name = "tabResources"
        Me.tabResources.Size = New System.Drawing.Size(481, 214)
        Me.tabResources.Text = "Resources"
        '
        'GroupMaker
        '
        Me.GroupMaker.Controls.Add(Me.btnAllMakers)
        Me.GroupMaker.Controls.Add(Me.btnGetMaker)
        Me.GroupMaker.Controls.Add(Me.txtMaker)
        Me.GroupMaker.Controls.Add(Me.LabelControl6)
        Me.GroupMaker.Location = New System.Drawing.Point(23, 112)
        Me.GroupMaker.Name = "GroupMaker"
        Me.GroupMaker.Size = New System.Drawing.Size(428, 80)
        Me.GroupMaker.TabIndex = 1
        Me.GroupMaker.Text = "Manufacturer"
        '
        'btnAllMakers
        '
        Me.btnAllMakers.Location = New System.Drawing.Point(342, 37)
        Me.btnAllMakers.Name = "btnAllMakers"
        Me.btnAllMakers.Size = New System.Drawing.Size(47, 18)
        Me.btnAllMakers.TabIndex = 15
        Me.btnAllMakers.Text = "Use All"
        '
        'btnGetMaker
        '
        Me.btnGetMaker.Location = New System.Drawing.Point(289, 37)
        Me.btnGetMaker.Name = "btnGetMaker"
        Me.btnGetMaker.Size = New System.Drawing.Size(47, 18)
        Me.btnGetMaker.TabIndex = 14
        Me.btnGetMaker.Text = "Select"
        '
        'txtMaker
        '
        Me.txtMaker.EditValue = "Use All"
        Me.txtMaker.Location = New System.Drawing.Point(135, 37)
        Me.txtMaker.Name = "txtMaker"
        Me.txtMaker.Properties.ReadOnly = True
        Me.txtMaker.Size = New System.Drawing.Size(144, 20)
        Me.txtMaker.TabIndex = 13
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(32, 40)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "Manufacturer:"
        '
        'groupAssignedTo
        '
        Me.groupAssignedTo.Controls.Add(Me.btnAllAssignments)
        Me.groupAssignedTo.Controls.Add(Me.btnGetAssignment)
        Me.groupAssignedTo.Controls.Add(Me.txtAssignment)
        Me.groupAssignedTo.Controls.Add(Me.LabelControl5)
        Me.groupAssignedTo.Location = New System.Drawing.Point(23, 23)
        Me.groupAssignedTo.Name = "groupAssignedTo"
        Me.groupAssignedTo.Size = New System.Drawing.Size(428, 72)
        Me.groupAssignedTo.TabIndex = 0
        Me.groupAssignedTo.Text = "Assigned To"
        '
        'btnAllAssignments
        '
        Me.btnAllAssignments.Location = New System.Drawing.Point(342, 35)
        Me.btnAllAssignments.Name = "btnAllAssignments"
        Me.btnAllAssignments.Size = New System.Drawing.Size(47, 18)
        Me.btnAllAssignments.TabIndex = 15
        Me.btnAllAssignments.Text = "Use All"
        '
        'btnGetAssignment
        '
        Me.btnGetAssignment.Location = New System.Drawing.Point(289, 35)
        Me.btnGetAssignment.Name = "btnGetAssignment"
        Me.btnGetAssignment.Size = New System.Drawing.Size(47, 18)
        Me.btnGetAssignment.TabIndex = 14
        Me.btnGetAssignment.Text = "Select"
        '
        'txtAssignment
        '
        Me.txtAssignment.EditValue = "Use All"
        Me.txtAssignment.Location = New System.Drawing.Point(135, 35)
        Me.txtAssignment.Name = "txtAssignment"
        Me.txtAssignment.Properties.ReadOnly = True
        Me.txtAssignment.Size = New System.Drawing.Size(144, 20)
        Me.txtAssignment.TabIndex = 13
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(32, 38)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "Assigned To:"
        '
        'tabSort
        '
        Me.tabSort.Controls.Add(Me.GroupControl1)
        Me.tabSort.Controls.Add(Me.groupSort)
        Me.tabSort.Name = "tabSort"
        Me.tabSort.Size = New System.Drawing.Size(481, 214)
        Me.tabSort.Text = "Sort By"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cboStatus)
        Me.GroupControl1.Location = New System.Drawing.Point(65, 117)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(345, 83)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Asset Status"
        '
        'cboStatus
        '
        Me.cboStatus.EditValue = "In-Service"
        Me.cboStatus.Location = New System.Drawing.Point(109, 40)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.Items.AddRange(New Object() {"In-Service", "Out-of-Service", "View All"})
        Me.cboStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatus.Size = New System.Drawing.Size(122, 20)
        Me.cboStatus.TabIndex = 0
        '
        'groupSort
        '
        Me.groupSort.Controls.Add(Me.cboSortBy)
        Me.groupSort.Location = New System.Drawing.Point(65, 16)
        Me.groupSort.Name = "groupSort"
        Me.groupSort.Size = New System.Drawing.Size(345, 83)
        Me.groupSort.TabIndex = 0
        Me.groupSort.Text = "Sort By"
        '
        'cboSortBy
        '
        Me.cboSortBy.EditValue = "Reference"
        Me.cboSortBy.Location = New System.Drawing.Point(109, 40)
        Me.cboSortBy.Name = "cboSortBy"
        Me.cboSortBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSortBy.Properties.Items.AddRange(New Object() {"Reference", "Description", "Location", "Accounts", "Classifications", "Assignments", "Buildings"})
        Me.cboSortBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSortBy.Size = New System.Drawing.Size(122, 20)
        Me.cboSortBy.TabIndex = 0
        '
        'frmAssetWizard
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(513, 373)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.lblReportName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAssetWizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Asset Wizard"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabLocation.ResumeLayout(False)
        CType(Me.groupBuilding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBuilding.ResumeLayout(False)
        Me.groupBuilding.PerformLayout()
        CType(Me.txtBuilding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.tabResources.ResumeLayout(False)
        CType(Me.GroupMaker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupMaker.ResumeLayout(False)
        Me.GroupMaker.PerformLayout()
        CType(Me.txtMaker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAssignedTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupAssignedTo.ResumeLayout(False)
        Me.groupAssignedTo.PerformLayout()
        CType(Me.txtAssignment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSort.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents groupBuilding As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllBuildings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetBuilding As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBuilding As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupLocation As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllLocations As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetLocation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLocation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabAssignments As DevExpress.XtraTab.XtraTabPage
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
    Friend WithEvents tabResources As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupMaker As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllMakers As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetMaker As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtMaker As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupAssignedTo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAllAssignments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGetAssignment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAssignment As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabSort As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents groupSort As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboSortBy As DevExpress.XtraEditors.ComboBoxEdit
End Class
