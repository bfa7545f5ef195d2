' Stand-in for DevExpress.XtraCharts.UI.PrintChartItem: the chart command "Print" (the chart printed on the default printer).
Namespace DevExpress.XtraCharts.UI
    Public Class PrintChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Print", Sub(c)
                                    Try
                                        c.Print()
                                    Catch ex As Exception
                                        MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    End Try
                                End Sub)
        End Sub
    End Class
End Namespace
