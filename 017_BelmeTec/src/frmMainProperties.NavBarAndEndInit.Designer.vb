Partial Class frmMainProperties
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentNavBarAndEndInit()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainProperties))
        Me.navMainGroup.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPreviewRecord), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbNotes)})
        Me.navMainGroup.LargeImageIndex = 16
        Me.navMainGroup.Name = "navMainGroup"
        '
        'nbPreviewRecord
        '
        Me.nbPreviewRecord.Caption = "Preview Record"
        Me.nbPreviewRecord.Name = "nbPreviewRecord"
        Me.nbPreviewRecord.SmallImageIndex = 0
        '
        'nbNotes
        '
        Me.nbNotes.Caption = "Property Notes"
        Me.nbNotes.Name = "nbNotes"
        Me.nbNotes.SmallImageIndex = 1
        '
        'imagesMed
        '
        Me.imagesMed.ImageStream = CType(resources.GetObject("imagesMed.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagesMed.TransparentColor = System.Drawing.Color.Transparent
        Me.imagesMed.Images.SetKeyName(0, "Preview_24x24h.png")
        Me.imagesMed.Images.SetKeyName(1, "Notes24h.png")
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'taProperties
        '
        Me.taProperties.ClearBeforeFill = True
        '
        'taEquipment
        '
        Me.taEquipment.ClearBeforeFill = True
        '
        'taSpecial
        '
        Me.taSpecial.ClearBeforeFill = True
        '
        'bsTreeDocs
        '
        Me.bsTreeDocs.DataMember = "TreeDocs"
        Me.bsTreeDocs.DataSource = Me.MCMainDataSet
        '
        'taTreeDocs
        '
        Me.taTreeDocs.ClearBeforeFill = True
        '
        'taProp_Inventory
        '
        Me.taProp_Inventory.ClearBeforeFill = True
        '
        'Me
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 644)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainProperties"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Properties Database"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cboContactTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDirections.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtension.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpContactInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPhoneNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPhoneExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSpecialGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDirections, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDirections, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAssets.ResumeLayout(False)
        CType(Me.gridAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtAssetModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAssetMaker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAssetSerial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcAssetMeter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAssetDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAssetDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpMeter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCurrentMeter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAssetSerial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAssetMaker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAssetModel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInventory.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.calcItemQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRoomArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSupplierName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpInventoryDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemClassification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemModel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemManufacturer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSerialNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRoomArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblItemQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGrdInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTreeDocs.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.grpTreeView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTreeView.ResumeLayout(False)
        CType(Me.grpTreeDocs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTreeDocs.ResumeLayout(False)
        Me.grpTreeDocs.PerformLayout()
        CType(Me.grpTreeDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTreeDetails.ResumeLayout(False)
        CType(Me.txtTreeDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLinkedDoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTreeDocDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupTreeMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTreeDocs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
