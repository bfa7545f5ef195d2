<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintEnvelope
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.lblReturn = New DevExpress.XtraEditors.LabelControl()
        Me.memoReturn = New DevExpress.XtraEditors.MemoEdit()
        Me.lblVendor = New DevExpress.XtraEditors.LabelControl()
        Me.memoVendor = New DevExpress.XtraEditors.MemoEdit()
        Me.btnPreview = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.lblReturn.Location = New System.Drawing.Point(12, 9)
        Me.lblReturn.Size = New System.Drawing.Size(200, 18)
        Me.lblReturn.Text = "Return Address"
        Me.memoReturn.Location = New System.Drawing.Point(12, 30)
        Me.memoReturn.Size = New System.Drawing.Size(260, 90)
        Me.memoReturn.Name = "memoReturn"
        Me.lblVendor.Location = New System.Drawing.Point(12, 128)
        Me.lblVendor.Size = New System.Drawing.Size(200, 18)
        Me.lblVendor.Text = "Address"
        Me.memoVendor.Location = New System.Drawing.Point(12, 149)
        Me.memoVendor.Size = New System.Drawing.Size(360, 100)
        Me.memoVendor.Name = "memoVendor"
        Me.btnPreview.Location = New System.Drawing.Point(135, 260)
        Me.btnPreview.Size = New System.Drawing.Size(75, 25)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Text = "Preview"
        Me.btnPrint.Location = New System.Drawing.Point(216, 260)
        Me.btnPrint.Size = New System.Drawing.Size(75, 25)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Text = "Print"
        Me.btnClose.Location = New System.Drawing.Point(297, 260)
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "Close"
        Me.ClientSize = New System.Drawing.Size(384, 297)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblReturn, Me.memoReturn, Me.lblVendor, Me.memoVendor, Me.btnPreview, Me.btnPrint, Me.btnClose})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "frmPrintEnvelope"
        Me.Text = "Print Envelope"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblReturn As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memoReturn As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblVendor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memoVendor As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnPreview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
End Class
