<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendors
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
        Me.bsContacts = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridContacts = New System.Windows.Forms.DataGridView()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.bsContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridContacts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridContacts
        '
        Me.gridContacts.AllowUserToAddRows = False
        Me.gridContacts.AllowUserToDeleteRows = False
        Me.gridContacts.ReadOnly = True
        Me.gridContacts.AutoGenerateColumns = False
        Me.gridContacts.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.DataPropertyName = "Company", .HeaderText = "Company", .Width = 180})
        Me.gridContacts.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.DataPropertyName = "ContactName", .HeaderText = "Contact", .Width = 130})
        Me.gridContacts.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.DataPropertyName = "BusinessPhone", .HeaderText = "Phone", .Width = 100})
        Me.gridContacts.Columns.Add(New System.Windows.Forms.DataGridViewTextBoxColumn() With {.DataPropertyName = "Reference", .HeaderText = "Reference", .Width = 80})
        Me.gridContacts.DataSource = Me.bsContacts
        Me.gridContacts.Location = New System.Drawing.Point(12, 12)
        Me.gridContacts.MultiSelect = False
        Me.gridContacts.Name = "gridContacts"
        Me.gridContacts.RowHeadersVisible = False
        Me.gridContacts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridContacts.Size = New System.Drawing.Size(520, 300)
        Me.gridContacts.TabIndex = 0
        '
        'btnAccept
        '
        Me.btnAccept.Location = New System.Drawing.Point(376, 324)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(75, 23)
        Me.btnAccept.TabIndex = 1
        Me.btnAccept.Text = "Select"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(457, 324)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'frmVendors
        '
        Me.AcceptButton = Me.btnAccept
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(544, 359)
        Me.Controls.Add(Me.gridContacts)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVendors"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vendors"
        CType(Me.bsContacts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridContacts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents bsContacts As System.Windows.Forms.BindingSource
    Friend WithEvents gridContacts As System.Windows.Forms.DataGridView
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
