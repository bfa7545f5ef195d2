<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOItemsRpt
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.lblFrom = New DevExpress.XtraEditors.LabelControl()
        Me.dteFrom = New DevExpress.XtraEditors.DateEdit()
        Me.lblTo = New DevExpress.XtraEditors.LabelControl()
        Me.dteTo = New DevExpress.XtraEditors.DateEdit()
        Me.lblGroupBy = New DevExpress.XtraEditors.LabelControl()
        Me.cboGroupBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.lblFrom.Location = New System.Drawing.Point(12, 15)
        Me.lblFrom.Size = New System.Drawing.Size(90, 20)
        Me.lblFrom.Text = "From"
        Me.dteFrom.Location = New System.Drawing.Point(110, 12)
        Me.dteFrom.Size = New System.Drawing.Size(200, 20)
        Me.dteFrom.Name = "dteFrom"
        Me.lblTo.Location = New System.Drawing.Point(12, 41)
        Me.lblTo.Size = New System.Drawing.Size(90, 20)
        Me.lblTo.Text = "To"
        Me.dteTo.Location = New System.Drawing.Point(110, 38)
        Me.dteTo.Size = New System.Drawing.Size(200, 20)
        Me.dteTo.Name = "dteTo"
        Me.lblGroupBy.Location = New System.Drawing.Point(12, 67)
        Me.lblGroupBy.Size = New System.Drawing.Size(90, 20)
        Me.lblGroupBy.Text = "Group By"
        Me.cboGroupBy.Location = New System.Drawing.Point(110, 64)
        Me.cboGroupBy.Size = New System.Drawing.Size(200, 20)
        Me.cboGroupBy.Name = "cboGroupBy"
        Me.cboGroupBy.Properties.Items.AddRange(New Object() {"None", "Month", "Account", "Description"})
        Me.btnOK.Location = New System.Drawing.Point(154, 100)
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Text = "OK"
        Me.btnCancel.Location = New System.Drawing.Point(235, 100)
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(324, 137)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblFrom, Me.dteFrom, Me.lblTo, Me.dteTo, Me.lblGroupBy, Me.cboGroupBy, Me.btnOK, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "frmPOItemsRpt"
        Me.Text = "Items Report"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteFrom As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblGroupBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboGroupBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
