<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOQuick
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Me.lstItems = New System.Windows.Forms.ListBox()
        Me.txtNewItem = New DevExpress.XtraEditors.TextEdit()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.lstItems.Location = New System.Drawing.Point(12, 12)
        Me.lstItems.Size = New System.Drawing.Size(260, 200)
        Me.lstItems.Name = "lstItems"
        Me.txtNewItem.Location = New System.Drawing.Point(12, 220)
        Me.txtNewItem.Size = New System.Drawing.Size(180, 20)
        Me.txtNewItem.Name = "txtNewItem"
        Me.btnAdd.Location = New System.Drawing.Point(197, 218)
        Me.btnAdd.Size = New System.Drawing.Size(75, 25)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Text = "Add"
        Me.btnRemove.Location = New System.Drawing.Point(12, 252)
        Me.btnRemove.Size = New System.Drawing.Size(75, 25)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Text = "Remove"
        Me.btnOK.Location = New System.Drawing.Point(116, 252)
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Text = "Select"
        Me.btnCancel.Location = New System.Drawing.Point(197, 252)
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(284, 289)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lstItems, Me.txtNewItem, Me.btnAdd, Me.btnRemove, Me.btnOK, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "frmPOQuick"
        Me.Text = "Quick List"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lstItems As System.Windows.Forms.ListBox
    Friend WithEvents txtNewItem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
