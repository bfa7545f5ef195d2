<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpread
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Spread1 = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.SuspendLayout()
        '
        'Spread1
        '
        Me.Spread1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Spread1.Location = New System.Drawing.Point(0, 0)
        Me.Spread1.Name = "Spread1"
        Me.Spread1.Size = New System.Drawing.Size(984, 661)
        Me.Spread1.TabIndex = 0
        '
        'frmSpread
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.Spread1)
        Me.Name = "frmSpread"
        Me.Text = "frmSpread"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Spread1 As DevExpress.XtraSpreadsheet.SpreadsheetControl
End Class
