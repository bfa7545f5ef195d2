''' <summary>
''' Shows the chart of an issues report (Chart1 filled by modIssueRpts).
''' </summary>
Public Class frmChart
    Inherits System.Windows.Forms.Form

    Friend WithEvents Chart1 As New DevExpress.XtraCharts.ChartControl With {.Dock = DockStyle.Fill}

    Public Sub New()
        Me.Text = "Chart"
        Me.Size = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Chart1)
    End Sub
End Class
