' Stand-in for DevExpress.XtraCharts.Series: a named list of points and its chart kind.
Namespace DevExpress.XtraCharts
    Public Class Series
        Implements System.ComponentModel.ISupportInitialize
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Sub New()
        End Sub
        Public Sub New(name As String, view As ViewType)
            Me.Name = name
            Me.ViewType = view
        End Sub
        Public Property Name As String = ""
        Public Property ViewType As ViewType
        Public Property Visible As Boolean = True
        Public Property SynchronizePointOptions As Boolean = True
        Public Property ShowInLegend As Boolean = True
        Public Property ArgumentDataMember As String = ""
        Public Property Label As Object
        Public Property View As Object
        Public Property LegendText As String = ""
        ''' <summary>
        ''' A plain collection in this stub, without the AddRange that the library's
        ''' SeriesPointCollection offers.
        ''' </summary>
        Public ReadOnly Property Points As New System.Collections.ObjectModel.Collection(Of SeriesPoint)
        Public ReadOnly Property ValueDataMembers As New List(Of String)
    End Class
End Namespace
