' Stand-in for DevExpress.XtraCharts.Wizard.ChartWizard: a small dialog that sets the chart kind of every series of the chart.
Namespace DevExpress.XtraCharts.Wizard
    ''' <summary>
    ''' Shows one list of all ViewType names and, on OK, gives the picked type to every series and
    ''' redraws; DataPage is never read, so HiddenPageTabs hides nothing, unlike the DevExpress
    ''' wizard.
    ''' </summary>
    Public Class ChartWizard
        Private ReadOnly _chart As ChartControl
        Public Sub New(chart As ChartControl)
            _chart = chart
        End Sub
        Public ReadOnly Property DataPage As New WizardDataPage()
        Public Function ShowDialog() As System.Windows.Forms.DialogResult
            Using f As New System.Windows.Forms.Form() With {.Text = "Chart Wizard", .Size = New System.Drawing.Size(300, 130), .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterParent}
                Dim cbo As New System.Windows.Forms.ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New System.Drawing.Point(12, 12), .Width = 260}
                cbo.Items.AddRange([Enum].GetNames(GetType(ViewType)))
                Dim first = _chart.Series.FirstOrDefault()
                If first IsNot Nothing Then cbo.SelectedItem = first.ViewType.ToString()
                Dim ok As New System.Windows.Forms.Button() With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New System.Drawing.Point(116, 50)}
                Dim cancel As New System.Windows.Forms.Button() With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New System.Drawing.Point(197, 50)}
                f.Controls.AddRange(New System.Windows.Forms.Control() {cbo, ok, cancel})
                f.AcceptButton = ok
                f.CancelButton = cancel
                Dim result = f.ShowDialog()
                If result = DialogResult.OK AndAlso cbo.SelectedItem IsNot Nothing Then
                    For Each s In _chart.Series
                        s.ViewType = CType([Enum].Parse(GetType(ViewType), CStr(cbo.SelectedItem)), ViewType)
                    Next
                    _chart.Invalidate()
                End If
                Return result
            End Using
        End Function
    End Class
End Namespace
