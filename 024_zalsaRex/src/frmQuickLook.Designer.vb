<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuickLook
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.bsQuickAssign = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridQuick = New System.Windows.Forms.DataGridView()
        Me.txtNewItem = New System.Windows.Forms.TextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.bsQuickAssign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridQuick, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridQuick
        '
        Me.gridQuick.AllowUserToAddRows = False
        Me.gridQuick.AllowUserToDeleteRows = False
        Me.gridQuick.ReadOnly = True
        Me.gridQuick.AutoGenerateColumns = False
        Me.gridQuick.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.DataPropertyName = "QItem", .HeaderText = "Item", .AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill})
        Me.gridQuick.DataSource = Me.bsQuickAssign
        Me.gridQuick.Location = New System.Drawing.Point(12, 12)
        Me.gridQuick.MultiSelect = False
        Me.gridQuick.Name = "gridQuick"
        Me.gridQuick.RowHeadersVisible = False
        Me.gridQuick.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridQuick.Size = New System.Drawing.Size(300, 260)
        Me.gridQuick.TabIndex = 0
        '
        'txtNewItem
        '
        Me.txtNewItem.Location = New System.Drawing.Point(12, 282)
        Me.txtNewItem.MaxLength = 50
        Me.txtNewItem.Name = "txtNewItem"
        Me.txtNewItem.Size = New System.Drawing.Size(219, 21)
        Me.txtNewItem.TabIndex = 1
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(237, 280)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Add"
        '
        'btnAccept
        '
        Me.btnAccept.Location = New System.Drawing.Point(156, 316)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(75, 23)
        Me.btnAccept.TabIndex = 3
        Me.btnAccept.Text = "Select"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(237, 316)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'frmQuickLook
        '
        Me.AcceptButton = Me.btnAccept
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(324, 351)
        Me.Controls.Add(Me.gridQuick)
        Me.Controls.Add(Me.txtNewItem)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmQuickLook"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "QuickAssign Selection"
        CType(Me.bsQuickAssign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridQuick, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents bsQuickAssign As System.Windows.Forms.BindingSource
    Friend WithEvents gridQuick As System.Windows.Forms.DataGridView
    Friend WithEvents txtNewItem As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
