<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRTFViewer
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.RichEdit = New DevExpress.XtraRichEdit.RichEditControl()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.RichEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichEdit.ReadOnly = True
        Me.RichEdit.TabIndex = 0
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnClose.Size = New System.Drawing.Size(600, 28)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(600, 500)
        Me.Controls.Add(Me.RichEdit)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmRTFViewer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Document Viewer"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents RichEdit As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
