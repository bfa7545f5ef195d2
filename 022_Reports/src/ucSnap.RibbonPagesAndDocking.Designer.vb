Partial Public Class ucSnap
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentRibbonPagesAndDocking()
        Dim ReduceOperation1 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleLastRowItem1)
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleBandedRowsItem1)
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleFirstColumnItem1)
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleLastColumnItem1)
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleBandedColumnItem1)
        Me.TableStyleOptionsRibbonPageGroup1.Name = "TableStyleOptionsRibbonPageGroup1"
        Me.TableStylesRibbonPageGroup1.ItemLinks.Add(Me.GalleryChangeTableStyleItem1)
        Me.TableStylesRibbonPageGroup1.Name = "TableStylesRibbonPageGroup1"
        Me.TableCellStylesRibbonPageGroup1.ItemLinks.Add(Me.GalleryChangeTableCellStyleItem1)
        Me.TableCellStylesRibbonPageGroup1.Name = "TableCellStylesRibbonPageGroup1"
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBorderLineStyleItem1)
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBorderLineWeightItem1)
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBorderColorItem1)
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBordersItem1)
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableCellsShadingItem1)
        Me.TableDrawBordersRibbonPageGroup1.Name = "TableDrawBordersRibbonPageGroup1"
        Me.TableLayoutRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TableTableRibbonPageGroup1, Me.TableRowsAndColumnsRibbonPageGroup1, Me.TableMergeRibbonPageGroup1, Me.TableCellSizeRibbonPageGroup1, Me.TableAlignmentRibbonPageGroup1})
        Me.TableLayoutRibbonPage1.Name = "TableLayoutRibbonPage1"
        Me.TableLayoutRibbonPage1.Visible = False
        Me.TableTableRibbonPageGroup1.ItemLinks.Add(Me.SelectTableElementsItem1)
        Me.TableTableRibbonPageGroup1.ItemLinks.Add(Me.ToggleShowTableGridLinesItem1)
        Me.TableTableRibbonPageGroup1.ItemLinks.Add(Me.ShowTablePropertiesFormItem1)
        Me.TableTableRibbonPageGroup1.Name = "TableTableRibbonPageGroup1"
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.DeleteTableElementsItem1)
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableRowAboveItem1)
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableRowBelowItem1)
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableColumnToLeftItem1)
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableColumnToRightItem1)
        Me.TableRowsAndColumnsRibbonPageGroup1.Name = "TableRowsAndColumnsRibbonPageGroup1"
        Me.TableMergeRibbonPageGroup1.ItemLinks.Add(Me.MergeTableCellsItem1)
        Me.TableMergeRibbonPageGroup1.ItemLinks.Add(Me.ShowSplitTableCellsForm1)
        Me.TableMergeRibbonPageGroup1.ItemLinks.Add(Me.SplitTableItem1)
        Me.TableMergeRibbonPageGroup1.Name = "TableMergeRibbonPageGroup1"
        Me.TableCellSizeRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableAutoFitItem1)
        Me.TableCellSizeRibbonPageGroup1.Name = "TableCellSizeRibbonPageGroup1"
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsTopLeftAlignmentItem1)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsMiddleLeftAlignmentItem1)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsBottomLeftAlignmentItem1)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsTopCenterAlignmentItem1)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsMiddleCenterAlignmentItem1)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsBottomCenterAlignmentItem1)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsTopRightAlignmentItem1)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsMiddleRightAlignmentItem1)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsBottomRightAlignmentItem1)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ShowTableOptionsFormItem1)
        Me.TableAlignmentRibbonPageGroup1.Name = "TableAlignmentRibbonPageGroup1"
        Me.FloatingPictureToolsRibbonPageCategory1.Color = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.FloatingPictureToolsRibbonPageCategory1.Control = Me.SnapControl1
        Me.FloatingPictureToolsRibbonPageCategory1.Name = "FloatingPictureToolsRibbonPageCategory1"
        Me.FloatingPictureToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.FloatingPictureToolsFormatPage1})
        Me.FloatingPictureToolsRibbonPageCategory1.Visible = False
        Me.FloatingPictureToolsFormatPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FloatingPictureToolsShapeStylesPageGroup1, Me.FloatingPictureToolsArrangePageGroup1})
        Me.FloatingPictureToolsFormatPage1.Name = "FloatingPictureToolsFormatPage1"
        Me.FloatingPictureToolsFormatPage1.Visible = False
        Me.FloatingPictureToolsShapeStylesPageGroup1.ItemLinks.Add(Me.ChangeFloatingObjectFillColorItem1)
        Me.FloatingPictureToolsShapeStylesPageGroup1.ItemLinks.Add(Me.ChangeFloatingObjectOutlineColorItem1)
        Me.FloatingPictureToolsShapeStylesPageGroup1.ItemLinks.Add(Me.ChangeFloatingObjectOutlineWeightItem1)
        Me.FloatingPictureToolsShapeStylesPageGroup1.Name = "FloatingPictureToolsShapeStylesPageGroup1"
        Me.FloatingPictureToolsArrangePageGroup1.ItemLinks.Add(Me.ChangeFloatingObjectTextWrapTypeItem1)
        Me.FloatingPictureToolsArrangePageGroup1.ItemLinks.Add(Me.ChangeFloatingObjectAlignmentItem1)
        Me.FloatingPictureToolsArrangePageGroup1.ItemLinks.Add(Me.FloatingObjectBringForwardSubItem1)
        Me.FloatingPictureToolsArrangePageGroup1.ItemLinks.Add(Me.FloatingObjectSendBackwardSubItem1)
        Me.FloatingPictureToolsArrangePageGroup1.Name = "FloatingPictureToolsArrangePageGroup1"
        Me.DataToolsRibbonPageCategory1.Color = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.DataToolsRibbonPageCategory1.Control = Me.SnapControl1
        Me.DataToolsRibbonPageCategory1.Name = "DataToolsRibbonPageCategory1"
        Me.DataToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.AppearanceRibbonPage1, Me.SnMergeFieldToolsRibbonPage1, Me.GroupToolsRibbonPage1, Me.ListToolsRibbonPage1, Me.MailMergeRibbonPage1})
        Me.AppearanceRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ThemesRibbonPageGroup1})
        Me.AppearanceRibbonPage1.Name = "AppearanceRibbonPage1"
        Me.ThemesRibbonPageGroup1.ItemLinks.Add(Me.ThemesGalleryBarItem1)
        Me.ThemesRibbonPageGroup1.Name = "ThemesRibbonPageGroup1"
        Me.SnMergeFieldToolsRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.DataShapingRibbonPageGroup1, Me.SnMergeFieldPropertiesRibbonPageGroup1})
        Me.SnMergeFieldToolsRibbonPage1.Name = "SnMergeFieldToolsRibbonPage1"
        Me.SnMergeFieldToolsRibbonPage1.Visible = False
        Me.DataShapingRibbonPageGroup1.ItemLinks.Add(Me.CommandBarCheckItem2)
        Me.DataShapingRibbonPageGroup1.ItemLinks.Add(Me.CommandBarCheckItem3)
        Me.DataShapingRibbonPageGroup1.ItemLinks.Add(Me.CommandBarCheckItem4)
        Me.DataShapingRibbonPageGroup1.ItemLinks.Add(Me.CommandBarSubItem1)
        Me.DataShapingRibbonPageGroup1.ItemLinks.Add(Me.FilterPopupButtonItem1)
        Me.DataShapingRibbonPageGroup1.Name = "DataShapingRibbonPageGroup1"
        Me.SnMergeFieldPropertiesRibbonPageGroup1.ItemLinks.Add(Me.PropertiesBarButtonItem1)
        Me.SnMergeFieldPropertiesRibbonPageGroup1.Name = "SnMergeFieldPropertiesRibbonPageGroup1"
        Me.GroupToolsRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.GroupingRibbonPageGroup1})
        Me.GroupToolsRibbonPage1.Name = "GroupToolsRibbonPage1"
        Me.GroupToolsRibbonPage1.Visible = False
        Me.GroupingRibbonPageGroup1.ItemLinks.Add(Me.CommandBarSubItem2)
        Me.GroupingRibbonPageGroup1.ItemLinks.Add(Me.CommandBarSubItem3)
        Me.GroupingRibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem6)
        Me.GroupingRibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem7)
        Me.GroupingRibbonPageGroup1.ItemLinks.Add(Me.CommandBarSubItem4)
        Me.GroupingRibbonPageGroup1.Name = "GroupingRibbonPageGroup1"
        Me.ListToolsRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ListHeaderAndFooterRibbonPageGroup1, Me.ListCommandsRibbonPageGroup1, Me.ListEditorRowLimitRibbonPageGroup1})
        Me.ListToolsRibbonPage1.Name = "ListToolsRibbonPage1"
        Me.ListToolsRibbonPage1.Visible = False
        Me.ListHeaderAndFooterRibbonPageGroup1.ItemLinks.Add(Me.CommandBarSubItem5)
        Me.ListHeaderAndFooterRibbonPageGroup1.ItemLinks.Add(Me.CommandBarSubItem6)
        Me.ListHeaderAndFooterRibbonPageGroup1.Name = "ListHeaderAndFooterRibbonPageGroup1"
        Me.ListCommandsRibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem8)
        Me.ListCommandsRibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem9)
        Me.ListCommandsRibbonPageGroup1.ItemLinks.Add(Me.CommandBarSubItem7)
        Me.ListCommandsRibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem10)
        Me.ListCommandsRibbonPageGroup1.Name = "ListCommandsRibbonPageGroup1"
        Me.ListEditorRowLimitRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup8)
        Me.ListEditorRowLimitRibbonPageGroup1.Name = "ListEditorRowLimitRibbonPageGroup1"
        Me.MailMergeRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.MailMergeRibbonPageGroup2, Me.MailMergeCurrentRecordRibbonPageGroup1, Me.FinishAndMergeRibbonPageGroup1})
        Me.MailMergeRibbonPage1.Name = "MailMergeRibbonPage1"
        Me.MailMergeRibbonPageGroup2.ItemLinks.Add(Me.MailMergeDataSourceItem1)
        Me.MailMergeRibbonPageGroup2.ItemLinks.Add(Me.CommandBarCheckItem32)
        Me.MailMergeRibbonPageGroup2.ItemLinks.Add(Me.CommandBarCheckItem33)
        Me.MailMergeRibbonPageGroup2.Name = "MailMergeRibbonPageGroup2"
        Me.MailMergeCurrentRecordRibbonPageGroup1.ItemLinks.Add(Me.MailMergeCurrentRecordItem1)
        Me.MailMergeCurrentRecordRibbonPageGroup1.Name = "MailMergeCurrentRecordRibbonPageGroup1"
        Me.FinishAndMergeRibbonPageGroup1.ItemLinks.Add(Me.CommandBarSubItem8)
        Me.FinishAndMergeRibbonPageGroup1.Name = "FinishAndMergeRibbonPageGroup1"
        Me.ChartRibbonPageCategory1.Control = Nothing
        Me.ChartRibbonPageCategory1.Name = "ChartRibbonPageCategory1"
        Me.ChartRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.CreateChartRibbonPage1})
        Me.ChartRibbonPageCategory1.Visible = False
        Me.CreateChartRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ChartTypeRibbonPageGroup1, Me.ChartAppearanceRibbonPageGroup1, Me.ChartWizardRibbonPageGroup1})
        Me.CreateChartRibbonPage1.Name = "CreateChartRibbonPage1"
        Me.CreateChartRibbonPage1.Visible = False
        Me.ChartTypeRibbonPageGroup1.ItemLinks.Add(Me.CreateBarBaseItem1)
        Me.ChartTypeRibbonPageGroup1.ItemLinks.Add(Me.CreateLineBaseItem1)
        Me.ChartTypeRibbonPageGroup1.ItemLinks.Add(Me.CreatePieBaseItem1)
        Me.ChartTypeRibbonPageGroup1.ItemLinks.Add(Me.CreateRotatedBarBaseItem1)
        Me.ChartTypeRibbonPageGroup1.ItemLinks.Add(Me.CreateAreaBaseItem1)
        Me.ChartTypeRibbonPageGroup1.ItemLinks.Add(Me.CreateOtherSeriesTypesBaseItem1)
        Me.ChartTypeRibbonPageGroup1.Name = "ChartTypeRibbonPageGroup1"
        Me.ChartAppearanceRibbonPageGroup1.ItemLinks.Add(Me.ChangePaletteGalleryBaseItem1)
        Me.ChartAppearanceRibbonPageGroup1.ItemLinks.Add(Me.ChangeAppearanceGalleryBaseItem1)
        Me.ChartAppearanceRibbonPageGroup1.Name = "ChartAppearanceRibbonPageGroup1"
        Me.ChartWizardRibbonPageGroup1.AllowMinimize = False
        Me.ChartWizardRibbonPageGroup1.ItemLinks.Add(Me.RunWizardChartItem1)
        Me.ChartWizardRibbonPageGroup1.Name = "ChartWizardRibbonPageGroup1"
        Me.FileRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonRibbonPageGroup1, Me.DataRibbonPageGroup1})
        Me.FileRibbonPage1.Name = "FileRibbonPage1"
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.FileNewItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.FileOpenItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.FileSaveItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.FileSaveAsItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.QuickPrintItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.PrintItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.PrintPreviewItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.UndoItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.RedoItem1)
        Me.CommonRibbonPageGroup1.Name = "CommonRibbonPageGroup1"
        Me.DataRibbonPageGroup1.ItemLinks.Add(Me.rbNewDataSource)
        Me.DataRibbonPageGroup1.Name = "DataRibbonPageGroup1"
        Me.DataRibbonPageGroup1.Text = ""
        Me.HomeRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ClipboardRibbonPageGroup1, Me.FontRibbonPageGroup1, Me.ParagraphRibbonPageGroup1, Me.StylesRibbonPageGroup1, Me.EditingRibbonPageGroup1})
        Me.HomeRibbonPage1.Name = "HomeRibbonPage1"
        ReduceOperation1.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.UntilAvailable
        ReduceOperation1.Group = Me.StylesRibbonPageGroup1
        ReduceOperation1.ItemLinkIndex = 0
        ReduceOperation1.ItemLinksCount = 0
        ReduceOperation1.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.Gallery
        Me.HomeRibbonPage1.ReduceOperations.Add(ReduceOperation1)
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.PasteItem1)
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.CutItem1)
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.CopyItem1)
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.PasteSpecialItem1)
        Me.ClipboardRibbonPageGroup1.Name = "ClipboardRibbonPageGroup1"
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup1)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup2)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup3)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.ChangeTextCaseItem1)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.ClearFormattingItem1)
        Me.FontRibbonPageGroup1.Name = "FontRibbonPageGroup1"
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup4)
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup5)
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup6)
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup7)
        Me.ParagraphRibbonPageGroup1.Name = "ParagraphRibbonPageGroup1"
        Me.EditingRibbonPageGroup1.ItemLinks.Add(Me.FindItem1)
        Me.EditingRibbonPageGroup1.ItemLinks.Add(Me.ReplaceItem1)
        Me.EditingRibbonPageGroup1.Name = "EditingRibbonPageGroup1"
        Me.InsertRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PagesRibbonPageGroup1, Me.TablesRibbonPageGroup1, Me.IllustrationsRibbonPageGroup1, Me.ToolboxRibbonPageGroup1, Me.LinksRibbonPageGroup1, Me.HeaderFooterRibbonPageGroup1, Me.TextRibbonPageGroup1, Me.SymbolsRibbonPageGroup1})
        Me.InsertRibbonPage1.Name = "InsertRibbonPage1"
        Me.PagesRibbonPageGroup1.ItemLinks.Add(Me.InsertPageBreakItem1)
        Me.PagesRibbonPageGroup1.Name = "PagesRibbonPageGroup1"
        Me.TablesRibbonPageGroup1.ItemLinks.Add(Me.InsertTableItem1)
        Me.TablesRibbonPageGroup1.Name = "TablesRibbonPageGroup1"
        Me.IllustrationsRibbonPageGroup1.ItemLinks.Add(Me.InsertPictureItem1)
        Me.IllustrationsRibbonPageGroup1.ItemLinks.Add(Me.InsertFloatingPictureItem1)
        Me.IllustrationsRibbonPageGroup1.Name = "IllustrationsRibbonPageGroup1"
        Me.ToolboxRibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem3)
        Me.ToolboxRibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem4)
        Me.ToolboxRibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem5)
        Me.ToolboxRibbonPageGroup1.Name = "ToolboxRibbonPageGroup1"
        Me.LinksRibbonPageGroup1.ItemLinks.Add(Me.InsertBookmarkItem1)
        Me.LinksRibbonPageGroup1.ItemLinks.Add(Me.InsertHyperlinkItem1)
        Me.LinksRibbonPageGroup1.Name = "LinksRibbonPageGroup1"
        Me.HeaderFooterRibbonPageGroup1.ItemLinks.Add(Me.EditPageHeaderItem1)
        Me.HeaderFooterRibbonPageGroup1.ItemLinks.Add(Me.EditPageFooterItem1)
        Me.HeaderFooterRibbonPageGroup1.ItemLinks.Add(Me.InsertPageNumberItem1)
        Me.HeaderFooterRibbonPageGroup1.ItemLinks.Add(Me.InsertPageCountItem1)
        Me.HeaderFooterRibbonPageGroup1.Name = "HeaderFooterRibbonPageGroup1"
        Me.TextRibbonPageGroup1.ItemLinks.Add(Me.InsertTextBoxItem1)
        Me.TextRibbonPageGroup1.Name = "TextRibbonPageGroup1"
        Me.SymbolsRibbonPageGroup1.ItemLinks.Add(Me.InsertSymbolItem1)
        Me.SymbolsRibbonPageGroup1.Name = "SymbolsRibbonPageGroup1"
        Me.PageLayoutRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PageSetupRibbonPageGroup1, Me.PageBackgroundRibbonPageGroup1})
        Me.PageLayoutRibbonPage1.Name = "PageLayoutRibbonPage1"
        Me.PageSetupRibbonPageGroup1.ItemLinks.Add(Me.ChangeSectionPageMarginsItem1)
        Me.PageSetupRibbonPageGroup1.ItemLinks.Add(Me.ChangeSectionPageOrientationItem1)
        Me.PageSetupRibbonPageGroup1.ItemLinks.Add(Me.ChangeSectionPaperKindItem1)
        Me.PageSetupRibbonPageGroup1.ItemLinks.Add(Me.ChangeSectionColumnsItem1)
        Me.PageSetupRibbonPageGroup1.ItemLinks.Add(Me.InsertBreakItem1)
        Me.PageSetupRibbonPageGroup1.ItemLinks.Add(Me.ChangeSectionLineNumberingItem1)
        Me.PageSetupRibbonPageGroup1.Name = "PageSetupRibbonPageGroup1"
        Me.PageBackgroundRibbonPageGroup1.ItemLinks.Add(Me.ChangePageColorItem1)
        Me.PageBackgroundRibbonPageGroup1.Name = "PageBackgroundRibbonPageGroup1"
        Me.ViewRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.DocumentViewsRibbonPageGroup1, Me.ShowRibbonPageGroup1, Me.ZoomRibbonPageGroup1, Me.ViewRibbonPageGroup1, Me.MailMergeRibbonPageGroup1})
        Me.ViewRibbonPage1.Name = "ViewRibbonPage1"
        Me.DocumentViewsRibbonPageGroup1.ItemLinks.Add(Me.SwitchToSimpleViewItem1)
        Me.DocumentViewsRibbonPageGroup1.ItemLinks.Add(Me.SwitchToDraftViewItem1)
        Me.DocumentViewsRibbonPageGroup1.ItemLinks.Add(Me.SwitchToPrintLayoutViewItem1)
        Me.DocumentViewsRibbonPageGroup1.Name = "DocumentViewsRibbonPageGroup1"
        Me.ShowRibbonPageGroup1.ItemLinks.Add(Me.ToggleShowHorizontalRulerItem1)
        Me.ShowRibbonPageGroup1.ItemLinks.Add(Me.ToggleShowVerticalRulerItem1)
        Me.ShowRibbonPageGroup1.Name = "ShowRibbonPageGroup1"
        Me.ZoomRibbonPageGroup1.ItemLinks.Add(Me.ZoomOutItem1)
        Me.ZoomRibbonPageGroup1.ItemLinks.Add(Me.ZoomInItem1)
        Me.ZoomRibbonPageGroup1.Name = "ZoomRibbonPageGroup1"
        Me.ViewRibbonPageGroup1.ItemLinks.Add(Me.SnapBarToolbarsListItem1)
        Me.ViewRibbonPageGroup1.ItemLinks.Add(Me.CommandBarCheckItem1)
        Me.ViewRibbonPageGroup1.Name = "ViewRibbonPageGroup1"
        Me.MailMergeRibbonPageGroup1.ItemLinks.Add(Me.ShowAllFieldCodesItem1)
        Me.MailMergeRibbonPageGroup1.ItemLinks.Add(Me.ShowAllFieldResultsItem1)
        Me.MailMergeRibbonPageGroup1.ItemLinks.Add(Me.ToggleFieldHighlightingItem1)
        Me.MailMergeRibbonPageGroup1.Name = "MailMergeRibbonPageGroup1"
        Me.ReviewRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.DocumentProofingRibbonPageGroup1})
        Me.ReviewRibbonPage1.Name = "ReviewRibbonPage1"
        Me.DocumentProofingRibbonPageGroup1.ItemLinks.Add(Me.CheckSpellingItem1)
        Me.DocumentProofingRibbonPageGroup1.Name = "DocumentProofingRibbonPageGroup1"
        Me.ReferencesRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TableOfContentsRibbonPageGroup1, Me.CaptionsRibbonPageGroup1})
        Me.ReferencesRibbonPage1.Name = "ReferencesRibbonPage1"
        Me.TableOfContentsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableOfContentsItem1)
        Me.TableOfContentsRibbonPageGroup1.ItemLinks.Add(Me.UpdateTableOfContentsItem1)
        Me.TableOfContentsRibbonPageGroup1.ItemLinks.Add(Me.AddParagraphsToTableOfContentItem1)
        Me.TableOfContentsRibbonPageGroup1.Name = "TableOfContentsRibbonPageGroup1"
        Me.CaptionsRibbonPageGroup1.ItemLinks.Add(Me.InsertCaptionPlaceholderItem1)
        Me.CaptionsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableOfFiguresPlaceholderItem1)
        Me.CaptionsRibbonPageGroup1.ItemLinks.Add(Me.UpdateTableOfContentsItem1)
        Me.CaptionsRibbonPageGroup1.Name = "CaptionsRibbonPageGroup1"
        Me.SnapDockManager1.Form = Me
        Me.SnapDockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panelContainer1})
        Me.SnapDockManager1.SnapControl = Me.SnapControl1
        Me.SnapDockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        Me.panelContainer1.Controls.Add(Me.FieldListDockPanel1)
        Me.panelContainer1.Controls.Add(Me.ReportExplorerDockPanel1)
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.panelContainer1.ID = New System.Guid("d758f1b3-89d1-4967-b533-b8d8e7e96a2d")
        Me.panelContainer1.Location = New System.Drawing.Point(800, 142)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.panelContainer1.Size = New System.Drawing.Size(200, 518)
        Me.panelContainer1.Text = "panelContainer1"
        Me.FieldListDockPanel1.Controls.Add(Me.FieldListDockPanel1_Container)
        Me.FieldListDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.FieldListDockPanel1.ID = New System.Guid("dc1c9501-e344-41f7-a52f-46a86113a200")
        Me.FieldListDockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FieldListDockPanel1.Name = "FieldListDockPanel1"
        Me.FieldListDockPanel1.OriginalSize = New System.Drawing.Size(200, 260)
        Me.FieldListDockPanel1.Size = New System.Drawing.Size(200, 259)
        Me.FieldListDockPanel1.SnapControl = Me.SnapControl1
        Me.FieldListDockPanel1.Text = "Data Explorer"
        Me.FieldListDockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.FieldListDockPanel1_Container.Name = "FieldListDockPanel1_Container"
        Me.FieldListDockPanel1_Container.Size = New System.Drawing.Size(192, 230)
        Me.FieldListDockPanel1_Container.TabIndex = 0
        Me.ReportExplorerDockPanel1.Controls.Add(Me.ReportExplorerDockPanel1_Container)
        Me.ReportExplorerDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.ReportExplorerDockPanel1.ID = New System.Guid("6d6ac5a7-3d9b-4ded-be43-8df3a068c6bf")
        Me.ReportExplorerDockPanel1.Location = New System.Drawing.Point(0, 259)
        Me.ReportExplorerDockPanel1.Name = "ReportExplorerDockPanel1"
        Me.ReportExplorerDockPanel1.OriginalSize = New System.Drawing.Size(200, 260)
        Me.ReportExplorerDockPanel1.Size = New System.Drawing.Size(200, 259)
        Me.ReportExplorerDockPanel1.SnapControl = Me.SnapControl1
        Me.ReportExplorerDockPanel1.Text = "Report Explorer"
        Me.ReportExplorerDockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.ReportExplorerDockPanel1_Container.Name = "ReportExplorerDockPanel1_Container"
        Me.ReportExplorerDockPanel1_Container.Size = New System.Drawing.Size(192, 230)
        Me.ReportExplorerDockPanel1_Container.TabIndex = 0
        Me.SnapDocumentManager1.ClientControl = Me.SnapControl1
        Me.SnapDocumentManager1.ShowThumbnailsInTaskBar = DevExpress.Utils.DefaultBoolean.[False]
        Me.SnapDocumentManager1.View = Me.NoDocumentsView1
        Me.SnapDocumentManager1.ViewCollection.AddRange(New DevExpress.XtraBars.Docking2010.Views.BaseView() {Me.NoDocumentsView1})
        Me.SnapBarController1.BarItems.Add(Me.FileNewItem1)
        Me.SnapBarController1.BarItems.Add(Me.FileOpenItem1)
        Me.SnapBarController1.BarItems.Add(Me.FileSaveItem1)
        Me.SnapBarController1.BarItems.Add(Me.FileSaveAsItem1)
        Me.SnapBarController1.BarItems.Add(Me.CommandBarItem1)
        Me.SnapBarController1.BarItems.Add(Me.QuickPrintItem1)
        Me.SnapBarController1.BarItems.Add(Me.PrintItem1)
        Me.SnapBarController1.BarItems.Add(Me.PrintPreviewItem1)
        Me.SnapBarController1.BarItems.Add(Me.UndoItem1)
        Me.SnapBarController1.BarItems.Add(Me.RedoItem1)

    End Sub

End Class
