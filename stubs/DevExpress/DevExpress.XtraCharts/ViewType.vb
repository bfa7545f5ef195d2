' Stand-in for DevExpress.XtraCharts.ViewType: the chart kinds; pie kinds are drawn as pies, the others as bars.
Namespace DevExpress.XtraCharts
    Public Enum ViewType
        Bar = 0
        StackedBar = 1
        FullStackedBar = 2
        SideBySideStackedBar = 3
        Point = 4
        Line = 5
        StepLine = 6
        Spline = 7
        Area = 8
        StackedArea = 9
        Pie = 10
        Doughnut = 11
        Pie3D = 12
        Doughnut3D = 13
        Bar3D = 14
        Line3D = 15
    End Enum
End Namespace
