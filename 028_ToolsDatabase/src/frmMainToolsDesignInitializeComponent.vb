Partial Class frmMainTools
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentGridsAndNavBar()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainTools))
        Me.lblUser6.TextSize = New System.Drawing.Size(88, 13)
        Me.lblUser7.Control = Me.txtUser7
        Me.lblUser7.CustomizationFormText = "User Field 7"
        Me.lblUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title7", True))
        Me.lblUser7.Location = New System.Drawing.Point(615, 48)
        Me.lblUser7.Name = "lblUser7"
        Me.lblUser7.Size = New System.Drawing.Size(346, 24)
        Me.lblUser7.Text = "User Field 7"
        Me.lblUser7.TextSize = New System.Drawing.Size(88, 13)
        Me.lblUser8.Control = Me.txtUser8
        Me.lblUser8.CustomizationFormText = "User Field 8"
        Me.lblUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title8", True))
        Me.lblUser8.Location = New System.Drawing.Point(615, 72)
        Me.lblUser8.Name = "lblUser8"
        Me.lblUser8.Size = New System.Drawing.Size(346, 35)
        Me.lblUser8.Text = "User Field 8"
        Me.lblUser8.TextSize = New System.Drawing.Size(88, 13)
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(582, 0)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(33, 107)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlGroup3.CustomizationFormText = "Barcode"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.lblBarcodeText, Me.LayoutControlItem5, Me.EmptySpaceItem7, Me.EmptySpaceItem8, Me.EmptySpaceItem9, Me.LayoutControlItem14, Me.LayoutControlItem17, Me.EmptySpaceItem10})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(961, 107)
        Me.LayoutControlGroup3.Text = "Barcode"
        Me.LayoutControlItem4.Control = Me.picBarCode
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(60, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(555, 107)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        Me.lblBarcodeText.Control = Me.txtBarcodeText
        Me.lblBarcodeText.CustomizationFormText = "Bar Code Text"
        Me.lblBarcodeText.Location = New System.Drawing.Point(636, 0)
        Me.lblBarcodeText.Name = "lblBarcodeText"
        Me.lblBarcodeText.Size = New System.Drawing.Size(220, 24)
        Me.lblBarcodeText.Text = "Barcode Text"
        Me.lblBarcodeText.TextSize = New System.Drawing.Size(88, 13)
        Me.LayoutControlItem5.Control = Me.btnBarcodeDesigner
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(636, 24)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(109, 26)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(60, 107)
        Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(615, 0)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(21, 107)
        Me.EmptySpaceItem8.Text = "EmptySpaceItem8"
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.CustomizationFormText = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(745, 24)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(107, 83)
        Me.EmptySpaceItem9.Text = "EmptySpaceItem9"
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.Control = Me.btnInsertReference
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(636, 50)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(109, 57)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        Me.LayoutControlItem17.Control = Me.btnSaveBarcode
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(852, 24)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(109, 83)
        Me.LayoutControlItem17.Text = "LayoutControlItem17"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.CustomizationFormText = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(856, 0)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(105, 24)
        Me.EmptySpaceItem10.Text = "EmptySpaceItem10"
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(1005, 470)
        Me.tabDetails.Text = "Details"
        Me.taCheckout.ClearBeforeFill = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colToolID1, Me.colEmployID1, Me.colEmployName1, Me.colDateOut1, Me.colDateIn1, Me.colCondition, Me.colComments})
        Me.GridView2.GridControl = Me.gridCheckout
        Me.GridView2.Name = "GridView2"
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        Me.colUniqueID.OptionsColumn.AllowEdit = False
        Me.colToolID1.FieldName = "ToolID"
        Me.colToolID1.Name = "colToolID1"
        Me.colToolID1.OptionsColumn.AllowEdit = False
        Me.colEmployID1.FieldName = "EmployID"
        Me.colEmployID1.Name = "colEmployID1"
        Me.colEmployID1.OptionsColumn.AllowEdit = False
        Me.colEmployName1.Caption = "Employee Name"
        Me.colEmployName1.FieldName = "EmployName"
        Me.colEmployName1.Name = "colEmployName1"
        Me.colEmployName1.OptionsColumn.AllowEdit = False
        Me.colEmployName1.Visible = True
        Me.colEmployName1.VisibleIndex = 0
        Me.colEmployName1.Width = 177
        Me.colDateOut1.FieldName = "DateOut"
        Me.colDateOut1.Name = "colDateOut1"
        Me.colDateOut1.OptionsColumn.AllowEdit = False
        Me.colDateOut1.Visible = True
        Me.colDateOut1.VisibleIndex = 1
        Me.colDateOut1.Width = 89
        Me.colDateIn1.FieldName = "DateIn"
        Me.colDateIn1.Name = "colDateIn1"
        Me.colDateIn1.OptionsColumn.AllowEdit = False
        Me.colDateIn1.Visible = True
        Me.colDateIn1.VisibleIndex = 2
        Me.colDateIn1.Width = 89
        Me.colCondition.FieldName = "Condition"
        Me.colCondition.Name = "colCondition"
        Me.colCondition.OptionsColumn.AllowEdit = False
        Me.colCondition.Visible = True
        Me.colCondition.VisibleIndex = 3
        Me.colCondition.Width = 165
        Me.colComments.FieldName = "Comments"
        Me.colComments.Name = "colComments"
        Me.colComments.OptionsColumn.AllowEdit = False
        Me.colComments.Visible = True
        Me.colComments.VisibleIndex = 4
        Me.colComments.Width = 368
        Me.gridCheckout.DataSource = Me.bsCheckout
        Me.gridCheckout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridCheckout.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.gridCheckout.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.gridCheckout.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.gridCheckout.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.gridCheckout.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.gridCheckout.Location = New System.Drawing.Point(0, 0)
        Me.gridCheckout.MainView = Me.GridView2
        Me.gridCheckout.MenuManager = Me.RibbonControl1
        Me.gridCheckout.Name = "gridCheckout"
        Me.gridCheckout.Size = New System.Drawing.Size(1005, 470)
        Me.gridCheckout.TabIndex = 0
        Me.gridCheckout.UseEmbeddedNavigator = True
        Me.gridCheckout.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.bsCheckout.DataMember = "Checkout"
        Me.bsCheckout.DataSource = Me.MCMainDataSet
        Me.tabInspections.Controls.Add(Me.GridControl1)
        Me.tabInspections.Name = "tabInspections"
        Me.tabInspections.Size = New System.Drawing.Size(1005, 470)
        Me.tabInspections.Text = "Inspections"
        Me.GridControl1.DataSource = Me.bsToolInspect
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView3
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1005, 470)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.bsToolInspect.DataMember = "ToolInspect"
        Me.bsToolInspect.DataSource = Me.MCMainDataSet
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInspectID, Me.colToolID2, Me.colDate, Me.colInspector, Me.colComments1})
        Me.GridView3.GridControl = Me.GridControl1
        Me.GridView3.Name = "GridView3"
        Me.colInspectID.FieldName = "InspectID"
        Me.colInspectID.Name = "colInspectID"
        Me.colInspectID.OptionsColumn.AllowEdit = False
        Me.colToolID2.FieldName = "ToolID"
        Me.colToolID2.Name = "colToolID2"
        Me.colToolID2.OptionsColumn.AllowEdit = False
        Me.colDate.Caption = "Date"
        Me.colDate.FieldName = "recDate"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 86
        Me.colInspector.FieldName = "Inspector"
        Me.colInspector.Name = "colInspector"
        Me.colInspector.OptionsColumn.AllowEdit = False
        Me.colInspector.Visible = True
        Me.colInspector.VisibleIndex = 1
        Me.colInspector.Width = 158
        Me.colComments1.FieldName = "Comments"
        Me.colComments1.Name = "colComments1"
        Me.colComments1.OptionsColumn.AllowEdit = False
        Me.colComments1.Visible = True
        Me.colComments1.VisibleIndex = 2
        Me.colComments1.Width = 694
        Me.taTools.ClearBeforeFill = True
        Me.taToolInspect.ClearBeforeFill = True
        Me.tabHistory.Controls.Add(Me.gridCheckout)
        Me.tabHistory.Name = "tabHistory"
        Me.tabHistory.Size = New System.Drawing.Size(1005, 470)
        Me.tabHistory.Text = "Check-Out History"
        Me.tabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl.Location = New System.Drawing.Point(240, 145)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedTabPage = Me.tabLookup
        Me.tabControl.Size = New System.Drawing.Size(1011, 498)
        Me.tabControl.TabIndex = 5
        Me.tabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabHistory, Me.tabInspections})
        Me.tabLookup.Controls.Add(Me.SplitContainerControl1)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(1005, 470)
        Me.tabLookup.Text = "Lookup"
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.txtBarcodeFind)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnBarCode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckShowGrouping)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckFilterRow)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gridLookup)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1005, 470)
        Me.SplitContainerControl1.SplitterPosition = 28
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        Me.txtBarcodeFind.Location = New System.Drawing.Point(98, 3)
        Me.txtBarcodeFind.MenuManager = Me.RibbonControl1
        Me.txtBarcodeFind.Name = "txtBarcodeFind"
        Me.txtBarcodeFind.Size = New System.Drawing.Size(165, 20)
        Me.txtBarcodeFind.TabIndex = 11
        Me.btnBarCode.ImageIndex = 9
        Me.btnBarCode.ImageList = Me.smallImages
        Me.btnBarCode.Location = New System.Drawing.Point(17, 3)
        Me.btnBarCode.Name = "btnBarCode"
        Me.btnBarCode.Size = New System.Drawing.Size(75, 20)
        Me.btnBarCode.TabIndex = 10
        Me.btnBarCode.Text = "Lookup"
        Me.ckShowGrouping.EditValue = True
        Me.ckShowGrouping.Location = New System.Drawing.Point(464, 4)
        Me.ckShowGrouping.MenuManager = Me.RibbonControl1
        Me.ckShowGrouping.Name = "ckShowGrouping"
        Me.ckShowGrouping.Properties.Caption = "Show Grouping"
        Me.ckShowGrouping.Size = New System.Drawing.Size(107, 15)
        Me.ckShowGrouping.TabIndex = 9
        Me.ckFilterRow.EditValue = True
        Me.ckFilterRow.Location = New System.Drawing.Point(301, 4)
        Me.ckFilterRow.MenuManager = Me.RibbonControl1
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(112, 15)
        Me.ckFilterRow.TabIndex = 8
        Me.gridLookup.DataSource = Me.bsTools
        Me.gridLookup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridLookup.Location = New System.Drawing.Point(0, 0)
        Me.gridLookup.MainView = Me.GridView1
        Me.gridLookup.MenuManager = Me.RibbonControl1
        Me.gridLookup.Name = "gridLookup"
        Me.gridLookup.Size = New System.Drawing.Size(1005, 436)
        Me.gridLookup.TabIndex = 1
        Me.gridLookup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colToolID, Me.colReference, Me.colDescription, Me.colLocation, Me.colBuilding, Me.colSerial, Me.colAsset, Me.colManufacturer, Me.colModel, Me.colCost, Me.colEmployName, Me.colEmployID, Me.colDateOut, Me.colDateIn, Me.colIsAvailable, Me.colPicture, Me.colCondition1, Me.colNotes, Me.colNextInspect, Me.colDueDate, Me.colBarcodeText, Me.colBarcode, Me.colUserTitle1, Me.colUserTitle2, Me.colUserTitle3, Me.colUserTitle4, Me.colUserField1, Me.colUserField2, Me.colUserField3, Me.colUserField4, Me.colSelected, Me.colClassification, Me.colStorage, Me.colLastInspect, Me.colEmployRef, Me.colDiscontinued})
        Me.GridView1.GridControl = Me.gridLookup
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.colToolID.FieldName = "ToolID"
        Me.colToolID.Name = "colToolID"
        Me.colToolID.OptionsColumn.AllowEdit = False
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        Me.colReference.Width = 151
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        Me.colDescription.Width = 169
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.OptionsColumn.AllowEdit = False
        Me.colLocation.Visible = True
        Me.colLocation.VisibleIndex = 2
        Me.colLocation.Width = 151
        Me.colBuilding.FieldName = "Building"
        Me.colBuilding.Name = "colBuilding"
        Me.colBuilding.OptionsColumn.AllowEdit = False
        Me.colBuilding.Visible = True
        Me.colBuilding.VisibleIndex = 5
        Me.colBuilding.Width = 151
        Me.colSerial.FieldName = "Serial"
        Me.colSerial.Name = "colSerial"
        Me.colSerial.OptionsColumn.AllowEdit = False
        Me.colAsset.FieldName = "Asset"
        Me.colAsset.Name = "colAsset"
        Me.colAsset.OptionsColumn.AllowEdit = False
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        Me.colManufacturer.OptionsColumn.AllowEdit = False
        Me.colManufacturer.Visible = True
        Me.colManufacturer.VisibleIndex = 6
        Me.colManufacturer.Width = 159
        Me.colModel.FieldName = "Model"
        Me.colModel.Name = "colModel"
        Me.colModel.OptionsColumn.AllowEdit = False
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.OptionsColumn.AllowEdit = False
        Me.colEmployName.FieldName = "EmployName"
        Me.colEmployName.Name = "colEmployName"
        Me.colEmployName.OptionsColumn.AllowEdit = False
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        Me.colEmployID.OptionsColumn.AllowEdit = False
        Me.colDateOut.FieldName = "DateOut"
        Me.colDateOut.Name = "colDateOut"
        Me.colDateOut.OptionsColumn.AllowEdit = False
        Me.colDateIn.FieldName = "DateIn"
        Me.colDateIn.Name = "colDateIn"
        Me.colDateIn.OptionsColumn.AllowEdit = False
        Me.colIsAvailable.FieldName = "IsAvailable"
        Me.colIsAvailable.Name = "colIsAvailable"
        Me.colIsAvailable.OptionsColumn.AllowEdit = False
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        Me.colPicture.OptionsColumn.AllowEdit = False
        Me.colCondition1.FieldName = "Condition"
        Me.colCondition1.Name = "colCondition1"
        Me.colCondition1.OptionsColumn.AllowEdit = False
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        Me.colNextInspect.FieldName = "NextInspect"
        Me.colNextInspect.Name = "colNextInspect"
        Me.colNextInspect.OptionsColumn.AllowEdit = False
        Me.colDueDate.FieldName = "DueDate"
        Me.colDueDate.Name = "colDueDate"
        Me.colDueDate.OptionsColumn.AllowEdit = False
        Me.colBarcodeText.FieldName = "BarcodeText"
        Me.colBarcodeText.Name = "colBarcodeText"
        Me.colBarcodeText.OptionsColumn.AllowEdit = False
        Me.colBarcode.FieldName = "Barcode"
        Me.colBarcode.Name = "colBarcode"
        Me.colBarcode.OptionsColumn.AllowEdit = False
        Me.colUserTitle1.FieldName = "UserTitle1"
        Me.colUserTitle1.Name = "colUserTitle1"
        Me.colUserTitle1.OptionsColumn.AllowEdit = False
        Me.colUserTitle2.FieldName = "UserTitle2"
        Me.colUserTitle2.Name = "colUserTitle2"
        Me.colUserTitle2.OptionsColumn.AllowEdit = False
        Me.colUserTitle3.FieldName = "UserTitle3"
        Me.colUserTitle3.Name = "colUserTitle3"
        Me.colUserTitle3.OptionsColumn.AllowEdit = False
        Me.colUserTitle4.FieldName = "UserTitle4"
        Me.colUserTitle4.Name = "colUserTitle4"
        Me.colUserTitle4.OptionsColumn.AllowEdit = False
        Me.colUserField1.FieldName = "UserField1"
        Me.colUserField1.Name = "colUserField1"
        Me.colUserField1.OptionsColumn.AllowEdit = False
        Me.colUserField2.FieldName = "UserField2"
        Me.colUserField2.Name = "colUserField2"
        Me.colUserField2.OptionsColumn.AllowEdit = False
        Me.colUserField3.FieldName = "UserField3"
        Me.colUserField3.Name = "colUserField3"
        Me.colUserField3.OptionsColumn.AllowEdit = False
        Me.colUserField4.FieldName = "UserField4"
        Me.colUserField4.Name = "colUserField4"
        Me.colUserField4.OptionsColumn.AllowEdit = False
        Me.colSelected.FieldName = "Selected"
        Me.colSelected.Name = "colSelected"
        Me.colSelected.OptionsColumn.AllowEdit = False
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 3
        Me.colClassification.Width = 151
        Me.colStorage.FieldName = "Storage"
        Me.colStorage.Name = "colStorage"
        Me.colStorage.OptionsColumn.AllowEdit = False
        Me.colStorage.Visible = True
        Me.colStorage.VisibleIndex = 4
        Me.colStorage.Width = 151
        Me.colLastInspect.FieldName = "LastInspect"
        Me.colLastInspect.Name = "colLastInspect"
        Me.colLastInspect.OptionsColumn.AllowEdit = False
        Me.colEmployRef.FieldName = "EmployRef"
        Me.colEmployRef.Name = "colEmployRef"
        Me.colEmployRef.OptionsColumn.AllowEdit = False
        Me.colDiscontinued.FieldName = "Discontinued"
        Me.colDiscontinued.Name = "colDiscontinued"
        Me.colDiscontinued.OptionsColumn.AllowEdit = False
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("4997d3ef-dcb7-49cb-a453-9afb8f17e435")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 145)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(240, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(240, 498)
        Me.DockPanel1.Text = "Shortcuts"
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(232, 469)
        Me.DockPanel1_Container.TabIndex = 0
        Me.NavBarControl1.ActiveGroup = Me.nbGroupShortcuts
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.nbGroupShortcuts})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbCheckInOut, Me.nbPrintPreview, Me.nbDefaultFilter, Me.nbCheckoutHistory, Me.nbToolInspection})
        Me.NavBarControl1.LargeImages = Me.largeImages
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 232
        Me.NavBarControl1.Size = New System.Drawing.Size(232, 469)
        Me.NavBarControl1.SmallImages = Me.mediumImages
        Me.NavBarControl1.TabIndex = 1
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.nbGroupShortcuts.Caption = "Tools Database"
        Me.nbGroupShortcuts.Expanded = True
        Me.nbGroupShortcuts.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbCheckInOut), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPrintPreview), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbDefaultFilter), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbCheckoutHistory), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbToolInspection)})
        Me.nbGroupShortcuts.LargeImageIndex = 3
        Me.nbGroupShortcuts.Name = "nbGroupShortcuts"
        Me.nbCheckInOut.Caption = "Check Tool In-Out"
        Me.nbCheckInOut.Name = "nbCheckInOut"
        Me.nbCheckInOut.SmallImageIndex = 2
        Me.nbPrintPreview.Caption = "Preview Current Tool"
        Me.nbPrintPreview.Name = "nbPrintPreview"
        Me.nbPrintPreview.SmallImageIndex = 0
        Me.nbDefaultFilter.Caption = "Default Filter"
        Me.nbDefaultFilter.Name = "nbDefaultFilter"
        Me.nbDefaultFilter.SmallImageIndex = 1
        Me.nbCheckoutHistory.Caption = "Tool Checkout History"
        Me.nbCheckoutHistory.Name = "nbCheckoutHistory"
        Me.nbCheckoutHistory.SmallImageIndex = 4
        Me.nbToolInspection.Caption = "Tool Inspections"
        Me.nbToolInspection.Name = "nbToolInspection"
        Me.nbToolInspection.SmallImageIndex = 3
        Me.mediumImages.ImageStream = CType(resources.GetObject("mediumImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.mediumImages.TransparentColor = System.Drawing.Color.Transparent
        Me.mediumImages.Images.SetKeyName(0, "Preview_32x32h.png")
        Me.mediumImages.Images.SetKeyName(1, "Filter24h.png")
        Me.mediumImages.Images.SetKeyName(2, "check_in_out24.png")
        Me.mediumImages.Images.SetKeyName(3, "Tools_Inspections_24h.png")
        Me.mediumImages.Images.SetKeyName(4, "History_24h.png")
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.taSpecial.ClearBeforeFill = True
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1251, 675)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainTools"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Tools Database"
        CType(Me.lblSerialNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerialNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtBarcodeText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBarCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSelected.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInspection.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInspection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAvailable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckoutReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckoutName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcPurchasePrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAssetNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTool.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateReturned.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateReturned.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateCheckedOut.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateCheckedOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStorageLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBuilding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboModelNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblToolDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStorageLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBuilding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblManufacturer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPurchasePrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClassification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNextInspection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAssetNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupToolPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblToolPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupCheckout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCheckoutName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCheckoutReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCheckedOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateReturned, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBarcodeText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridCheckout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCheckout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInspections.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsToolInspect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabHistory.ResumeLayout(False)
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.txtBarcodeFind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
