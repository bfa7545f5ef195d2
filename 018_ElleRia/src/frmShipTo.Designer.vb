<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShipTo
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.gridAddresses = New System.Windows.Forms.DataGridView()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gridAddresses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.gridAddresses.Location = New System.Drawing.Point(12, 12)
        Me.gridAddresses.Size = New System.Drawing.Size(460, 240)
        Me.gridAddresses.Name = "gridAddresses"
        Me.gridAddresses.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.gridAddresses.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.btnSave.Location = New System.Drawing.Point(12, 262)
        Me.btnSave.Size = New System.Drawing.Size(75, 25)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "Save"
        Me.btnAccept.Location = New System.Drawing.Point(316, 262)
        Me.btnAccept.Size = New System.Drawing.Size(75, 25)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Text = "Accept"
        Me.btnClose.Location = New System.Drawing.Point(397, 262)
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "Close"
        Me.ClientSize = New System.Drawing.Size(484, 299)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.gridAddresses, Me.btnSave, Me.btnAccept, Me.btnClose})
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "frmShipTo"
        Me.Text = "Ship To Addresses"
        CType(Me.gridAddresses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents gridAddresses As System.Windows.Forms.DataGridView
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
End Class
