<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmContactsLook
    Inherits DevExpress.XtraEditors.XtraForm

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.listContacts = New System.Windows.Forms.ListView()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.listContacts.Location = New System.Drawing.Point(12, 12)
        Me.listContacts.Size = New System.Drawing.Size(400, 260)
        Me.listContacts.View = System.Windows.Forms.View.Details
        Me.listContacts.FullRowSelect = True
        Me.listContacts.MultiSelect = False
        Me.listContacts.Columns.Add("Company", 220)
        Me.listContacts.Columns.Add("Contact", 160)
        Me.listContacts.Name = "listContacts"
        Me.btnSelect.Location = New System.Drawing.Point(246, 282)
        Me.btnSelect.Size = New System.Drawing.Size(80, 24)
        Me.btnSelect.Text = "Select"
        Me.btnSelect.Name = "btnSelect"
        Me.btnCancel.Location = New System.Drawing.Point(332, 282)
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Name = "btnCancel"
        Me.ClientSize = New System.Drawing.Size(424, 318)
        Me.Controls.Add(Me.listContacts)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "frmContactsLook"
        Me.Text = "Contact Lookup"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents listContacts As System.Windows.Forms.ListView
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
