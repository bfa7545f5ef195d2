Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentHistoryTabAndForm()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainAssets))
        Me.groupBarcode.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem30, Me.LayoutControlItem31, Me.LayoutControlItem48, Me.lblBarcodeText, Me.LayoutControlItem32, Me.EmptySpaceItem39})
        Me.groupBarcode.Location = New System.Drawing.Point(13, 0)
        Me.groupBarcode.Name = "groupBarcode"
        Me.groupBarcode.Size = New System.Drawing.Size(944, 205)
        Me.groupBarcode.Text = "Barcode"
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.btnBarcodeDesigner
        Me.LayoutControlItem30.CustomizationFormText = "LayoutControlItem30"
        Me.LayoutControlItem30.Location = New System.Drawing.Point(706, 40)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(214, 26)
        Me.LayoutControlItem30.Text = "LayoutControlItem30"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem30.TextToControlDistance = 0
        Me.LayoutControlItem30.TextVisible = False
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.btnBarcodeGetSerial
        Me.LayoutControlItem31.CustomizationFormText = "LayoutControlItem31"
        Me.LayoutControlItem31.Location = New System.Drawing.Point(706, 66)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(214, 26)
        Me.LayoutControlItem31.Text = "LayoutControlItem31"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextToControlDistance = 0
        Me.LayoutControlItem31.TextVisible = False
        '
        'LayoutControlItem48
        '
        Me.LayoutControlItem48.Control = Me.picBarcode
        Me.LayoutControlItem48.CustomizationFormText = "LayoutControlItem48"
        Me.LayoutControlItem48.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem48.Name = "LayoutControlItem48"
        Me.LayoutControlItem48.Size = New System.Drawing.Size(673, 162)
        Me.LayoutControlItem48.Text = "LayoutControlItem48"
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem48.TextToControlDistance = 0
        Me.LayoutControlItem48.TextVisible = False
        '
        'lblBarcodeText
        '
        Me.lblBarcodeText.Control = Me.txtBarcode
        Me.lblBarcodeText.CustomizationFormText = "Bar Code Text"
        Me.lblBarcodeText.Location = New System.Drawing.Point(706, 0)
        Me.lblBarcodeText.Name = "lblBarcodeText"
        Me.lblBarcodeText.Size = New System.Drawing.Size(214, 40)
        Me.lblBarcodeText.Text = "Barcode Text"
        Me.lblBarcodeText.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblBarcodeText.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.btnBarcodeExport
        Me.LayoutControlItem32.CustomizationFormText = "LayoutControlItem32"
        Me.LayoutControlItem32.Location = New System.Drawing.Point(706, 92)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(214, 70)
        Me.LayoutControlItem32.Text = "LayoutControlItem32"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem32.TextToControlDistance = 0
        Me.LayoutControlItem32.TextVisible = False
        '
        'EmptySpaceItem39
        '
        Me.EmptySpaceItem39.AllowHotTrack = False
        Me.EmptySpaceItem39.CustomizationFormText = "EmptySpaceItem39"
        Me.EmptySpaceItem39.Location = New System.Drawing.Point(673, 0)
        Me.EmptySpaceItem39.Name = "EmptySpaceItem39"
        Me.EmptySpaceItem39.Size = New System.Drawing.Size(33, 162)
        Me.EmptySpaceItem39.Text = "EmptySpaceItem39"
        Me.EmptySpaceItem39.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem33
        '
        Me.EmptySpaceItem33.AllowHotTrack = False
        Me.EmptySpaceItem33.CustomizationFormText = "EmptySpaceItem33"
        Me.EmptySpaceItem33.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem33.Name = "EmptySpaceItem33"
        Me.EmptySpaceItem33.Size = New System.Drawing.Size(13, 205)
        Me.EmptySpaceItem33.Text = "EmptySpaceItem33"
        Me.EmptySpaceItem33.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem34
        '
        Me.EmptySpaceItem34.AllowHotTrack = False
        Me.EmptySpaceItem34.CustomizationFormText = "EmptySpaceItem34"
        Me.EmptySpaceItem34.Location = New System.Drawing.Point(957, 0)
        Me.EmptySpaceItem34.Name = "EmptySpaceItem34"
        Me.EmptySpaceItem34.Size = New System.Drawing.Size(12, 205)
        Me.EmptySpaceItem34.Text = "EmptySpaceItem34"
        Me.EmptySpaceItem34.TextSize = New System.Drawing.Size(0, 0)
        '
        'grpDisposition
        '
        Me.grpDisposition.CustomizationFormText = "Asset Disposition"
        Me.grpDisposition.ExpandButtonVisible = True
        Me.grpDisposition.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblCurrentStatus, Me.lblDateDisposed, Me.lblSalesPrice, Me.EmptySpaceItem18, Me.EmptySpaceItem25})
        Me.grpDisposition.Location = New System.Drawing.Point(0, 139)
        Me.grpDisposition.Name = "grpDisposition"
        Me.grpDisposition.Size = New System.Drawing.Size(993, 67)
        Me.grpDisposition.Text = "Asset Disposition"
        '
        'lblCurrentStatus
        '
        Me.lblCurrentStatus.Control = Me.cboCurrentStatus
        Me.lblCurrentStatus.CustomizationFormText = "Current Status"
        Me.lblCurrentStatus.Location = New System.Drawing.Point(0, 0)
        Me.lblCurrentStatus.Name = "lblCurrentStatus"
        Me.lblCurrentStatus.Size = New System.Drawing.Size(280, 24)
        Me.lblCurrentStatus.Text = "Current Status"
        Me.lblCurrentStatus.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblDateDisposed
        '
        Me.lblDateDisposed.Control = Me.dateDisposed
        Me.lblDateDisposed.CustomizationFormText = "Date Disposed"
        Me.lblDateDisposed.Location = New System.Drawing.Point(347, 0)
        Me.lblDateDisposed.Name = "lblDateDisposed"
        Me.lblDateDisposed.Size = New System.Drawing.Size(246, 24)
        Me.lblDateDisposed.Text = "Date Disposed"
        Me.lblDateDisposed.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblSalesPrice
        '
        Me.lblSalesPrice.Control = Me.calcSalesPrice
        Me.lblSalesPrice.CustomizationFormText = "Sales Price"
        Me.lblSalesPrice.Location = New System.Drawing.Point(725, 0)
        Me.lblSalesPrice.Name = "lblSalesPrice"
        Me.lblSalesPrice.Size = New System.Drawing.Size(244, 24)
        Me.lblSalesPrice.Text = "Sales Price"
        Me.lblSalesPrice.TextSize = New System.Drawing.Size(98, 13)
        '
        'EmptySpaceItem18
        '
        Me.EmptySpaceItem18.AllowHotTrack = False
        Me.EmptySpaceItem18.CustomizationFormText = "EmptySpaceItem18"
        Me.EmptySpaceItem18.Location = New System.Drawing.Point(280, 0)
        Me.EmptySpaceItem18.Name = "EmptySpaceItem18"
        Me.EmptySpaceItem18.Size = New System.Drawing.Size(67, 24)
        Me.EmptySpaceItem18.Text = "EmptySpaceItem18"
        Me.EmptySpaceItem18.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem25
        '
        Me.EmptySpaceItem25.AllowHotTrack = False
        Me.EmptySpaceItem25.CustomizationFormText = "EmptySpaceItem25"
        Me.EmptySpaceItem25.Location = New System.Drawing.Point(593, 0)
        Me.EmptySpaceItem25.Name = "EmptySpaceItem25"
        Me.EmptySpaceItem25.Size = New System.Drawing.Size(132, 24)
        Me.EmptySpaceItem25.Text = "EmptySpaceItem25"
        Me.EmptySpaceItem25.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'tabHistory
        '
        Me.tabHistory.Controls.Add(Me.LayoutControl4)
        Me.tabHistory.Name = "tabHistory"
        Me.tabHistory.Size = New System.Drawing.Size(1013, 477)
        Me.tabHistory.Text = "History Log"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.dateHistory)
        Me.LayoutControl4.Controls.Add(Me.btnEditHistory)
        Me.LayoutControl4.Controls.Add(Me.dataHistory)
        Me.LayoutControl4.Controls.Add(Me.memoHistoryDetails)
        Me.LayoutControl4.Controls.Add(Me.gridHistory)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup4
        Me.LayoutControl4.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'dateHistory
        '
        Me.dateHistory.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEquipLog, "LogDate", True))
        Me.dateHistory.EditValue = Nothing
        Me.dateHistory.Location = New System.Drawing.Point(70, 353)
        Me.dateHistory.MenuManager = Me.RibbonControl1
        Me.dateHistory.Name = "dateHistory"
        Me.dateHistory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateHistory.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateHistory.Size = New System.Drawing.Size(116, 20)
        Me.dateHistory.StyleController = Me.LayoutControl4
        Me.dateHistory.TabIndex = 9
        '
        'bsEquipLog
        '
        Me.bsEquipLog.DataMember = "EquipLog"
        Me.bsEquipLog.DataSource = Me.MCMainDataSet
        '
        'btnEditHistory
        '
        Me.btnEditHistory.Location = New System.Drawing.Point(24, 400)
        Me.btnEditHistory.Name = "btnEditHistory"
        Me.btnEditHistory.Size = New System.Drawing.Size(112, 22)
        Me.btnEditHistory.StyleController = Me.LayoutControl4
        Me.btnEditHistory.TabIndex = 8
        Me.btnEditHistory.Text = "Edit Entry"
        '
        'dataHistory
        '
        Me.dataHistory.DataSource = Me.bsEquipLog
        Me.dataHistory.Location = New System.Drawing.Point(24, 377)
        Me.dataHistory.Name = "dataHistory"
        Me.dataHistory.Size = New System.Drawing.Size(206, 19)
        Me.dataHistory.StyleController = Me.LayoutControl4
        Me.dataHistory.TabIndex = 7
        Me.dataHistory.Text = "DataNavigator1"
        '
        'memoHistoryDetails
        '
        Me.memoHistoryDetails.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEquipLog, "Details", True))
        Me.memoHistoryDetails.Location = New System.Drawing.Point(280, 353)
        Me.memoHistoryDetails.MenuManager = Me.RibbonControl1
        Me.memoHistoryDetails.MinimumSize = New System.Drawing.Size(0, 100)
        Me.memoHistoryDetails.Name = "memoHistoryDetails"
        Me.memoHistoryDetails.Size = New System.Drawing.Size(709, 100)
        Me.memoHistoryDetails.StyleController = Me.LayoutControl4
        Me.memoHistoryDetails.TabIndex = 5
        Me.memoHistoryDetails.UseOptimizedRendering = True
        '
        'gridHistory
        '
        Me.gridHistory.DataSource = Me.bsEquipLog
        Me.gridHistory.Location = New System.Drawing.Point(24, 43)
        Me.gridHistory.MainView = Me.GridView4
        Me.gridHistory.MenuManager = Me.RibbonControl1
        Me.gridHistory.MinimumSize = New System.Drawing.Size(0, 100)
        Me.gridHistory.Name = "gridHistory"
        Me.gridHistory.Size = New System.Drawing.Size(965, 263)
        Me.gridHistory.TabIndex = 4
        Me.gridHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLogID, Me.colEquipID1, Me.colEntry, Me.colDetails, Me.colDate, Me.colLogType, Me.colParentID1})
        Me.GridView4.GridControl = Me.gridHistory
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colLogID
        '
        Me.colLogID.FieldName = "LogID"
        Me.colLogID.Name = "colLogID"
        Me.colLogID.OptionsColumn.AllowEdit = False
        '
        'colEquipID1
        '
        Me.colEquipID1.FieldName = "EquipID"
        Me.colEquipID1.Name = "colEquipID1"
        Me.colEquipID1.OptionsColumn.AllowEdit = False
        '
        'colEntry
        '
        Me.colEntry.FieldName = "Entry"
        Me.colEntry.Name = "colEntry"
        Me.colEntry.OptionsColumn.AllowEdit = False
        Me.colEntry.Visible = True
        Me.colEntry.VisibleIndex = 1
        Me.colEntry.Width = 409
        '
        'colDetails
        '
        Me.colDetails.FieldName = "Details"
        Me.colDetails.Name = "colDetails"
        Me.colDetails.OptionsColumn.AllowEdit = False
        Me.colDetails.Visible = True
        Me.colDetails.VisibleIndex = 2
        Me.colDetails.Width = 409
        '
        'colDate
        '
        Me.colDate.Caption = "Date"
        Me.colDate.FieldName = "LogDate"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 73
        '
        'colLogType
        '
        Me.colLogType.FieldName = "LogType"
        Me.colLogType.Name = "colLogType"
        Me.colLogType.OptionsColumn.AllowEdit = False
        '
        'colParentID1
        '
        Me.colParentID1.FieldName = "ParentID"
        Me.colParentID1.Name = "colParentID1"
        Me.colParentID1.OptionsColumn.AllowEdit = False
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupHistoryLog, Me.groupHistoryDetails})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup4.Text = "LayoutControlGroup4"
        Me.LayoutControlGroup4.TextVisible = False
        '
        'groupHistoryLog
        '
        Me.groupHistoryLog.CustomizationFormText = "LayoutControlGroup5"
        Me.groupHistoryLog.ExpandButtonVisible = True
        Me.groupHistoryLog.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblLogGrid})
        Me.groupHistoryLog.Location = New System.Drawing.Point(0, 0)
        Me.groupHistoryLog.Name = "groupHistoryLog"
        Me.groupHistoryLog.Size = New System.Drawing.Size(993, 310)
        Me.groupHistoryLog.Text = "Asset History Log"
        '
        'lblLogGrid
        '
        Me.lblLogGrid.Control = Me.gridHistory
        Me.lblLogGrid.CustomizationFormText = "LayoutControlItem53"
        Me.lblLogGrid.Location = New System.Drawing.Point(0, 0)
        Me.lblLogGrid.Name = "lblLogGrid"
        Me.lblLogGrid.Size = New System.Drawing.Size(969, 267)
        Me.lblLogGrid.Text = "lblLogGrid"
        Me.lblLogGrid.TextSize = New System.Drawing.Size(0, 0)
        Me.lblLogGrid.TextToControlDistance = 0
        Me.lblLogGrid.TextVisible = False
        '
        'groupHistoryDetails
        '
        Me.groupHistoryDetails.CustomizationFormText = "History Details"
        Me.groupHistoryDetails.ExpandButtonVisible = True
        Me.groupHistoryDetails.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblHistoryDetails, Me.LayoutControlItem53, Me.LayoutControlItem16, Me.EmptySpaceItem42, Me.lblLogDate, Me.EmptySpaceItem28})
        Me.groupHistoryDetails.Location = New System.Drawing.Point(0, 310)
        Me.groupHistoryDetails.Name = "groupHistoryDetails"
        Me.groupHistoryDetails.Size = New System.Drawing.Size(993, 147)
        Me.groupHistoryDetails.Text = "History Details"
        '
        'lblHistoryDetails
        '
        Me.lblHistoryDetails.Control = Me.memoHistoryDetails
        Me.lblHistoryDetails.CustomizationFormText = "Details"
        Me.lblHistoryDetails.Location = New System.Drawing.Point(210, 0)
        Me.lblHistoryDetails.Name = "lblHistoryDetails"
        Me.lblHistoryDetails.Size = New System.Drawing.Size(759, 104)
        Me.lblHistoryDetails.Text = "Details"
        Me.lblHistoryDetails.TextSize = New System.Drawing.Size(43, 13)
        '
        'LayoutControlItem53
        '
        Me.LayoutControlItem53.Control = Me.dataHistory
        Me.LayoutControlItem53.CustomizationFormText = "LayoutControlItem53"
        Me.LayoutControlItem53.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem53.Name = "LayoutControlItem53"
        Me.LayoutControlItem53.Size = New System.Drawing.Size(210, 23)
        Me.LayoutControlItem53.Text = "LayoutControlItem53"
        Me.LayoutControlItem53.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem53.TextToControlDistance = 0
        Me.LayoutControlItem53.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnEditHistory
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 47)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(116, 57)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'EmptySpaceItem42
        '
        Me.EmptySpaceItem42.AllowHotTrack = False
        Me.EmptySpaceItem42.CustomizationFormText = "EmptySpaceItem42"
        Me.EmptySpaceItem42.Location = New System.Drawing.Point(116, 47)
        Me.EmptySpaceItem42.Name = "EmptySpaceItem42"
        Me.EmptySpaceItem42.Size = New System.Drawing.Size(94, 57)
        Me.EmptySpaceItem42.Text = "EmptySpaceItem42"
        Me.EmptySpaceItem42.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblLogDate
        '
        Me.lblLogDate.Control = Me.dateHistory
        Me.lblLogDate.CustomizationFormText = "Log Date"
        Me.lblLogDate.Location = New System.Drawing.Point(0, 0)
        Me.lblLogDate.Name = "lblLogDate"
        Me.lblLogDate.Size = New System.Drawing.Size(166, 24)
        Me.lblLogDate.Text = "Log Date"
        Me.lblLogDate.TextSize = New System.Drawing.Size(43, 13)
        '
        'EmptySpaceItem28
        '
        Me.EmptySpaceItem28.AllowHotTrack = False
        Me.EmptySpaceItem28.CustomizationFormText = "EmptySpaceItem28"
        Me.EmptySpaceItem28.Location = New System.Drawing.Point(166, 0)
        Me.EmptySpaceItem28.Name = "EmptySpaceItem28"
        Me.EmptySpaceItem28.Size = New System.Drawing.Size(44, 24)
        Me.EmptySpaceItem28.Text = "EmptySpaceItem28"
        Me.EmptySpaceItem28.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.CustomizationFormText = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(918, 168)
        Me.LayoutControlGroup7.Text = "LayoutControlGroup7"
        '
        'taEquipLog
        '
        Me.taEquipLog.ClearBeforeFill = True
        '
        'taAssets
        '
        Me.taAssets.ClearBeforeFill = True
        '
        'taRec_Links
        '
        Me.taRec_Links.ClearBeforeFill = True
        '
        'taAttachments
        '
        Me.taAttachments.ClearBeforeFill = True
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.CustomizationFormText = "TabbedControlGroup1"
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 226)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup7
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(942, 213)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup7})
        Me.TabbedControlGroup1.Text = "TabbedControlGroup1"
        '
        'taSpecial
        '
        Me.taSpecial.ClearBeforeFill = True
        '
        'tabOptions
        '
        Me.tabOptions.Controls.Add(Me.LayoutControl3)
        Me.tabOptions.Name = "tabOptions"
        Me.tabOptions.Size = New System.Drawing.Size(1013, 477)
        Me.tabOptions.Text = "Options"
        '
        'tabSubs
        '
        Me.tabSubs.Controls.Add(Me.LayoutControl2)
        Me.tabSubs.Name = "tabSubs"
        Me.tabSubs.PageVisible = False
        Me.tabSubs.Size = New System.Drawing.Size(1013, 477)
        Me.tabSubs.Text = "Sub-Assemblies"
        '
        'TabControl
        '
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(240, 145)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabLookup
        Me.TabControl.Size = New System.Drawing.Size(1019, 505)
        Me.TabControl.TabIndex = 8
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabOptions, Me.tabSubs, Me.tabHistory})
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("d7cfb595-84df-4552-9bde-b1bb02fef676")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 145)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(240, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(240, 505)
        Me.DockPanel1.Text = "Shortcuts"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.ngFilters)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(232, 476)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'ngFilters
        '
        Me.ngFilters.ActiveGroup = Me.NavBarGroup1
        Me.ngFilters.Dock = System.Windows.Forms.DockStyle.Left
        Me.ngFilters.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1, Me.NavBarGroup2})
        Me.ngFilters.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbPrintPreview, Me.nbMainReportWizard, Me.nbSortMeters, Me.nbDefaultSort})
        Me.ngFilters.LargeImages = Me.largeImages
        Me.ngFilters.Location = New System.Drawing.Point(0, 0)
        Me.ngFilters.Name = "ngFilters"
        Me.ngFilters.OptionsNavPane.ExpandedWidth = 223
        Me.ngFilters.Size = New System.Drawing.Size(223, 476)
        Me.ngFilters.SmallImages = Me.medImages
        Me.ngFilters.TabIndex = 4
        Me.ngFilters.Text = "NavBarControl1"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Equipment and Assets"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPrintPreview), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbMainReportWizard)})
        Me.NavBarGroup1.LargeImageIndex = 37
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'nbPrintPreview
        '
        Me.nbPrintPreview.Caption = "Print Preview"
        Me.nbPrintPreview.Name = "nbPrintPreview"
        Me.nbPrintPreview.SmallImageIndex = 0
        '
        'nbMainReportWizard
        '
        Me.nbMainReportWizard.Caption = "Main Report Wizard"
        Me.nbMainReportWizard.Name = "nbMainReportWizard"
        Me.nbMainReportWizard.SmallImageIndex = 2
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "Quick Filters"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbSortMeters), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbDefaultSort)})
        Me.NavBarGroup2.LargeImageIndex = 36
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'nbSortMeters
        '
        Me.nbSortMeters.Caption = "Uses Meters"
        Me.nbSortMeters.Name = "nbSortMeters"
        Me.nbSortMeters.SmallImageIndex = 3
        '
        'nbDefaultSort
        '
        Me.nbDefaultSort.Caption = "Default Sort - Filter"
        Me.nbDefaultSort.Name = "nbDefaultSort"
        Me.nbDefaultSort.SmallImageIndex = 1
        '
        'medImages
        '
        Me.medImages.ImageStream = CType(resources.GetObject("medImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.medImages.TransparentColor = System.Drawing.Color.Transparent
        Me.medImages.Images.SetKeyName(0, "Preview_24x24h.png")
        Me.medImages.Images.SetKeyName(1, "Filter24h.png")
        Me.medImages.Images.SetKeyName(2, "Report_Wizard_24h.png")
        Me.medImages.Images.SetKeyName(3, "Counter_32h.png")
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'AllowFormGlass
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        '
        'frmMainAssets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 682)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainAssets"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Equipment and Assets"
        CType(Me.lblSerialNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerialNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribarSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cboOwnership.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLeaseEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLeaseEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLeaseStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLeaseStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSelected.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateService.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMeterType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeterReading.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarrantyInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckUseMeters.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAssetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckInService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModelNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAssignedTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLeaseCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSpecialField.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBuilding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRoom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateWarrantyStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateWarrantyStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateWarrantlyEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateWarrantlyEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVendor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSafetyIns.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupIdentification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblManufacturer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblModelNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAssetNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBuilding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRoom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAssignments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClassification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAssignedTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSafetyIns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialField, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMeterReading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMeterType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbldateService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupOwnership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLeaseCompany, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLeaseStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLeaseEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOwnership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupWarranty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWarrantyStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWarrantyEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWarrantyInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBarcodeFind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLookup.ResumeLayout(False)

    End Sub
End Class
