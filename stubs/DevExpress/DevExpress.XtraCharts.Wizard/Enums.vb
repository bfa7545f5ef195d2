' Stand-in for the DevExpress.XtraCharts.Wizard enums that the callers name.
Namespace DevExpress.XtraCharts.Wizard
    Public Enum DataPageTab
        Series
        Arguments
        Values
        LegendAndLabels
        SeriesTitles
    End Enum
End Namespace
