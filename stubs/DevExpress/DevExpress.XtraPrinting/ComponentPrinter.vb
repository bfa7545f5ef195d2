' Stand-in for DevExpress.XtraPrinting.ComponentPrinter: exports what a component prints as text lines
' to the file the caller names (a scheduler's appointment lines; other components their text).
Namespace DevExpress.XtraPrinting
    Public Class ComponentPrinter
        Private ReadOnly component As Object
        Public Sub New(component As Object)
            Me.component = component
        End Sub
        Public Sub Export(target As ExportTarget, filePath As String)
            Dim lines As New List(Of String)
            If TypeOf component Is DevExpress.XtraScheduler.SchedulerControl Then
                lines = CType(component, DevExpress.XtraScheduler.SchedulerControl).PrintLines()
            ElseIf TypeOf component Is System.Windows.Forms.Control Then
                lines.Add(CType(component, System.Windows.Forms.Control).Text)
            End If
            System.IO.File.WriteAllLines(filePath, lines)
        End Sub
    End Class
End Namespace
