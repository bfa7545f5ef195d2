<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttachments
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.txtAttachDescription = New System.Windows.Forms.TextBox()
        Me.lblPath = New System.Windows.Forms.Label()
        Me.txtAttachPath = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.lblDescription.Location = New System.Drawing.Point(12, 15)
        Me.lblDescription.Size = New System.Drawing.Size(80, 20)
        Me.lblDescription.Text = "Description"
        Me.txtAttachDescription.Location = New System.Drawing.Point(95, 12)
        Me.txtAttachDescription.MaxLength = 50
        Me.txtAttachDescription.Size = New System.Drawing.Size(340, 20)
        Me.txtAttachDescription.TabIndex = 0
        Me.lblPath.Location = New System.Drawing.Point(12, 45)
        Me.lblPath.Size = New System.Drawing.Size(80, 20)
        Me.lblPath.Text = "Path"
        Me.txtAttachPath.Location = New System.Drawing.Point(95, 42)
        Me.txtAttachPath.Size = New System.Drawing.Size(305, 20)
        Me.txtAttachPath.TabIndex = 1
        Me.btnBrowse.Location = New System.Drawing.Point(405, 40)
        Me.btnBrowse.Size = New System.Drawing.Size(30, 23)
        Me.btnBrowse.TabIndex = 2
        Me.btnBrowse.Text = "..."
        Me.btnOK.Location = New System.Drawing.Point(279, 78)
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnCancel.Location = New System.Drawing.Point(360, 78)
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(447, 115)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblDescription, Me.txtAttachDescription, Me.lblPath, Me.txtAttachPath, Me.btnBrowse, Me.btnOK, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAttachments"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Attachment / Link"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtAttachDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents txtAttachPath As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
