' Stand-in for DevExpress.XtraCharts.Wizard.WizardDataPage: the data page of the chart wizard and the tabs it hides.
Namespace DevExpress.XtraCharts.Wizard
    Public Class WizardDataPage
        Public ReadOnly Property HiddenPageTabs As New List(Of DataPageTab)
    End Class
End Namespace
