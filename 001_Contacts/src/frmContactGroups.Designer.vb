<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmContactGroups
    Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.listGroups = New System.Windows.Forms.ListBox()
        Me.btnNewGroup = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.listGroups.Location = New System.Drawing.Point(12, 12)
        Me.listGroups.Size = New System.Drawing.Size(260, 200)
        Me.listGroups.Name = "listGroups"
        Me.btnNewGroup.Location = New System.Drawing.Point(12, 222)
        Me.btnNewGroup.Size = New System.Drawing.Size(80, 24)
        Me.btnNewGroup.Text = "New Group"
        Me.btnNewGroup.Name = "btnNewGroup"
        Me.btnSelect.Location = New System.Drawing.Point(106, 222)
        Me.btnSelect.Size = New System.Drawing.Size(80, 24)
        Me.btnSelect.Text = "Select"
        Me.btnSelect.Name = "btnSelect"
        Me.btnCancel.Location = New System.Drawing.Point(192, 222)
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.ClientSize = New System.Drawing.Size(284, 258)
        Me.Controls.Add(Me.listGroups)
        Me.Controls.Add(Me.btnNewGroup)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "frmContactGroups"
        Me.Text = "Contact Groups"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents listGroups As System.Windows.Forms.ListBox
    Friend WithEvents btnNewGroup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
