' Stand-in for the DevExpress.Snap.Extensions.UI enums the designers set.
Namespace DevExpress.Snap.Extensions.UI
    Public Enum SnapCommand
        AdjustSectionPageOrientation = 0
        CreateWrapAllText = 1
        CreateWrapByRectangle = 2
        CreateWrapNone = 3
        CreateWrapThrough = 4
        CreateWrapTight = 5
        CreateWrapTopAndBottom = 6
        FilePageSetup = 7
        HeaderFooterCurrent = 8
        HeaderFooterEvenPages = 9
        HeaderFooterFirstPage = 10
        InsertMergeFieldCommand = 11
        InsertMergeFieldIfCommand = 12
        InsertMergeFieldMenuCommand = 13
        InsertMergeFieldNextIfCommand = 14
        MergeDocumentsIntoNewFile = 15
        MergeDocumentsIntoOneSection = 16
        ReportAddDataSource = 17
        ShowFieldCodes = 18
    End Enum
    Public Enum MailMergeCurrentRecordEditorButtonTag
        First = 0
        Previous = 1
        [Next] = 2
        Last = 3
    End Enum
End Namespace
