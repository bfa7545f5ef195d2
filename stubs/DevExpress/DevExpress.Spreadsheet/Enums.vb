' Stands in for the enumerations of DevExpress.Spreadsheet (page orientation, alignment, underline,
' border line style, document format) that the parts name.
Namespace DevExpress.Spreadsheet

    Public Enum PageOrientation
        [Default]
        Portrait
        Landscape
    End Enum

    Public Enum SpreadsheetHorizontalAlignment
        General
        Left
        Center
        Right
    End Enum

    Public Enum SpreadsheetVerticalAlignment
        Top
        Center
        Bottom
    End Enum

    Public Enum UnderlineType
        None
        [Single]
        [Double]
    End Enum

    ''' <summary>
    ''' Thick, MediumDashed and Dotted carry other numbers here than in DevExpress, so use the names
    ''' rather than integers.
    ''' </summary>
    Public Enum BorderLineStyle
        None
        Thin
        Medium
        Thick
        MediumDashed
        Dotted
    End Enum

    Public Enum DocumentFormat
        Undefined
        OpenXml
    End Enum

    <Flags()>
    Public Enum SpreadsheetFontStyle
        Regular = 0
        Bold = 1
        Italic = 2
        BoldItalic = 3
    End Enum

    <Flags()>
    Public Enum ReferenceElement
        ColumnAbsolute = 1
        RowAbsolute = 2
        IncludeSheetName = 4
    End Enum

End Namespace
