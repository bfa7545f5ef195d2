<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormatCells
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ckUseBorder = New System.Windows.Forms.CheckBox()
        Me.brTop = New System.Windows.Forms.Button()
        Me.brBottom = New System.Windows.Forms.Button()
        Me.brLeft = New System.Windows.Forms.Button()
        Me.brRight = New System.Windows.Forms.Button()
        Me.pbOutside = New System.Windows.Forms.Button()
        Me.cboThickness = New System.Windows.Forms.ComboBox()
        Me.cboLineStyles = New System.Windows.Forms.ComboBox()
        Me.BoxColor = New System.Windows.Forms.Button()
        Me.ckUseColors = New System.Windows.Forms.CheckBox()
        Me.TextColor = New System.Windows.Forms.Button()
        Me.FillColor = New System.Windows.Forms.Button()
        Me.ckLockCells = New System.Windows.Forms.CheckBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.ckUseBorder.Text = "Use Borders"
        Me.ckUseBorder.Location = New System.Drawing.Point(12, 12)
        Me.ckUseBorder.AutoSize = True
        Me.brTop.Text = "Top"
        Me.brTop.Tag = "False"
        Me.brTop.Location = New System.Drawing.Point(12, 40)
        Me.brBottom.Text = "Bottom"
        Me.brBottom.Tag = "False"
        Me.brBottom.Location = New System.Drawing.Point(92, 40)
        Me.brLeft.Text = "Left"
        Me.brLeft.Tag = "False"
        Me.brLeft.Location = New System.Drawing.Point(172, 40)
        Me.brRight.Text = "Right"
        Me.brRight.Tag = "False"
        Me.brRight.Location = New System.Drawing.Point(252, 40)
        Me.pbOutside.Text = "Outside"
        Me.pbOutside.Tag = "False"
        Me.pbOutside.Location = New System.Drawing.Point(332, 40)
        Me.cboThickness.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboThickness.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cboThickness.Location = New System.Drawing.Point(12, 72)
        Me.cboLineStyles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLineStyles.Items.AddRange(New Object() {"Line", "Rounded", "Double", "Bevel"})
        Me.cboLineStyles.Location = New System.Drawing.Point(172, 72)
        Me.BoxColor.Text = "Border Colour"
        Me.BoxColor.BackColor = System.Drawing.Color.Black
        Me.BoxColor.ForeColor = System.Drawing.Color.White
        Me.BoxColor.Location = New System.Drawing.Point(332, 72)
        Me.BoxColor.Width = 100
        Me.ckUseColors.Text = "Use Colours"
        Me.ckUseColors.Location = New System.Drawing.Point(12, 108)
        Me.ckUseColors.AutoSize = True
        Me.TextColor.Text = "Text Colour"
        Me.TextColor.BackColor = System.Drawing.Color.Black
        Me.TextColor.ForeColor = System.Drawing.Color.White
        Me.TextColor.Location = New System.Drawing.Point(12, 136)
        Me.TextColor.Width = 100
        Me.FillColor.Text = "Fill Colour"
        Me.FillColor.BackColor = System.Drawing.Color.White
        Me.FillColor.Location = New System.Drawing.Point(122, 136)
        Me.FillColor.Width = 100
        Me.ckLockCells.Text = "Lock Cells"
        Me.ckLockCells.Location = New System.Drawing.Point(12, 172)
        Me.ckLockCells.AutoSize = True
        Me.btnOK.Text = "OK"
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(272, 200)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(357, 200)
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(444, 236)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ckUseBorder, Me.brTop, Me.brBottom, Me.brLeft, Me.brRight, Me.pbOutside, Me.cboThickness, Me.cboLineStyles, Me.BoxColor, Me.ckUseColors, Me.TextColor, Me.FillColor, Me.ckLockCells, Me.btnOK, Me.btnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFormatCells"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Format Cells"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents ckUseBorder As System.Windows.Forms.CheckBox
    Friend WithEvents brTop As System.Windows.Forms.Button
    Friend WithEvents brBottom As System.Windows.Forms.Button
    Friend WithEvents brLeft As System.Windows.Forms.Button
    Friend WithEvents brRight As System.Windows.Forms.Button
    Friend WithEvents pbOutside As System.Windows.Forms.Button
    Friend WithEvents cboThickness As System.Windows.Forms.ComboBox
    Friend WithEvents cboLineStyles As System.Windows.Forms.ComboBox
    Friend WithEvents BoxColor As System.Windows.Forms.Button
    Friend WithEvents ckUseColors As System.Windows.Forms.CheckBox
    Friend WithEvents TextColor As System.Windows.Forms.Button
    Friend WithEvents FillColor As System.Windows.Forms.Button
    Friend WithEvents ckLockCells As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
