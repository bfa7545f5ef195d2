Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents groupHistoryLog As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblLogGrid As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupHistoryDetails As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblHistoryDetails As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem53 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem28 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem42 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup

    Friend WithEvents taEquipLog As JaltaVan.MCMainDataSetTableAdapters.EquipLogTableAdapter
    Friend WithEvents taAssets As JaltaVan.MCMainDataSetTableAdapters.EquipmentTableAdapter
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents taRec_Links As JaltaVan.MCMainDataSetTableAdapters.Rec_LinksTableAdapter
    Friend WithEvents taAttachments As JaltaVan.MCMainDataSetTableAdapters.AttachmentsTableAdapter
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents taSpecial As JaltaVan.MCMainDataSetTableAdapters.SpecialTableAdapter
    Friend WithEvents tabOptions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSubs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents ngFilters As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbPrintPreview As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbMainReportWizard As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbSortMeters As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbDefaultSort As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents medImages As System.Windows.Forms.ImageList

    Friend WithEvents rmGridOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbSaveGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbResetGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRefreshData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgRefresh As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents txtVendor As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtSafetyIns As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents gridLookup As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEquipID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssignedTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuilding As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInService As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeterValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colServiceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarrantyInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipPic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClientCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModelNo As DevExpress.XtraGrid.Columns.GridColumn

End Class
