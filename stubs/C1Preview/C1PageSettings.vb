' Stands in for C1.C1Preview.C1PageSettings: margins and orientation of a C1 print document.
Namespace C1.C1Preview
    Public Class C1PageSettings
        Public Property LeftMargin As Unit
        Public Property RightMargin As Unit
        Public Property TopMargin As Unit
        Public Property BottomMargin As Unit
        Public Property Landscape As Boolean
    End Class
End Namespace
