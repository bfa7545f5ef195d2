' Stand-in for the chart command items of DevExpress.XtraCharts.UI: a ribbon button with its caption that, once
' ChartBarController joins it to its chart, runs its command on that chart when clicked.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartCommandItem
        Inherits DevExpress.XtraBars.BarButtonItem
        Private ReadOnly _command As Action(Of ChartControl)
        Friend Property Chart As ChartControl

        Protected Sub New(caption As String, command As Action(Of ChartControl))
            Me.Caption = caption
            _command = command
        End Sub

        Protected Overrides Sub OnClick(link As DevExpress.XtraBars.BarItemLink)
            MyBase.OnClick(link)
            If Chart IsNot Nothing AndAlso Enabled Then _command(Chart)
        End Sub

        ''' <summary>Runs the action on the file chosen in the dialog (nothing on Cancel).</summary>
        Protected Shared Sub WithFile(dlg As System.Windows.Forms.FileDialog, action As Action(Of String))
            Using dlg
                If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then action(dlg.FileName)
            End Using
        End Sub

        ''' <summary>Saves the chart to the file chosen for the filter's file type.</summary>
        Protected Shared Sub Export(filter As String, save As Action(Of String))
            WithFile(New System.Windows.Forms.SaveFileDialog With {.Filter = filter, .FileName = "Chart"}, save)
        End Sub
    End Class
End Namespace
