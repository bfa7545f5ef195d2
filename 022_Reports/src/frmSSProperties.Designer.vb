<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSSProperties
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSSProperties))
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.groupColors = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cpOddFore = New DevExpress.XtraEditors.ColorEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cpOddBack = New DevExpress.XtraEditors.ColorEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cpEvenFore = New DevExpress.XtraEditors.ColorEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cpEvenBack = New DevExpress.XtraEditors.ColorEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.groupColors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupColors.SuspendLayout()
        CType(Me.cpOddFore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cpOddBack.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cpEvenFore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cpEvenBack.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "AlterColorsTable32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(180, 273)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImageIndex = 1
        Me.btnOK.ImageList = Me.LargeImages
        Me.btnOK.Location = New System.Drawing.Point(19, 273)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 38)
        Me.btnOK.TabIndex = 16
        Me.btnOK.Text = "OK"
        '
        'groupColors
        '
        Me.groupColors.Controls.Add(Me.LabelControl8)
        Me.groupColors.Controls.Add(Me.cpOddFore)
        Me.groupColors.Controls.Add(Me.LabelControl7)
        Me.groupColors.Controls.Add(Me.cpOddBack)
        Me.groupColors.Controls.Add(Me.LabelControl6)
        Me.groupColors.Controls.Add(Me.cpEvenFore)
        Me.groupColors.Controls.Add(Me.LabelControl5)
        Me.groupColors.Controls.Add(Me.cpEvenBack)
        Me.groupColors.Location = New System.Drawing.Point(19, 54)
        Me.groupColors.Name = "groupColors"
        Me.groupColors.Size = New System.Drawing.Size(251, 197)
        Me.groupColors.TabIndex = 23
        Me.groupColors.Text = "Rows Alternating Colors"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(99, 134)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl8.TabIndex = 7
        Me.LabelControl8.Text = "Odd Foreground"
        '
        'cpOddFore
        '
        Me.cpOddFore.EditValue = System.Drawing.Color.Empty
        Me.cpOddFore.Location = New System.Drawing.Point(38, 131)
        Me.cpOddFore.Name = "cpOddFore"
        Me.cpOddFore.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cpOddFore.Properties.ColorText = DevExpress.XtraEditors.Controls.ColorText.None
        Me.cpOddFore.Size = New System.Drawing.Size(51, 20)
        Me.cpOddFore.TabIndex = 6
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(99, 105)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl7.TabIndex = 5
        Me.LabelControl7.Text = "Odd Background"
        '
        'cpOddBack
        '
        Me.cpOddBack.EditValue = System.Drawing.Color.Empty
        Me.cpOddBack.Location = New System.Drawing.Point(38, 102)
        Me.cpOddBack.Name = "cpOddBack"
        Me.cpOddBack.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cpOddBack.Properties.ColorText = DevExpress.XtraEditors.Controls.ColorText.None
        Me.cpOddBack.Size = New System.Drawing.Size(51, 20)
        Me.cpOddBack.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(99, 76)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "Even Foreground"
        '
        'cpEvenFore
        '
        Me.cpEvenFore.EditValue = System.Drawing.Color.Empty
        Me.cpEvenFore.Location = New System.Drawing.Point(38, 73)
        Me.cpEvenFore.Name = "cpEvenFore"
        Me.cpEvenFore.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cpEvenFore.Properties.ColorText = DevExpress.XtraEditors.Controls.ColorText.None
        Me.cpEvenFore.Size = New System.Drawing.Size(51, 20)
        Me.cpEvenFore.TabIndex = 2
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(99, 49)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Even Background"
        '
        'cpEvenBack
        '
        Me.cpEvenBack.EditValue = System.Drawing.Color.Empty
        Me.cpEvenBack.Location = New System.Drawing.Point(38, 46)
        Me.cpEvenBack.Name = "cpEvenBack"
        Me.cpEvenBack.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cpEvenBack.Properties.ColorText = DevExpress.XtraEditors.Controls.ColorText.None
        Me.cpEvenBack.Size = New System.Drawing.Size(51, 20)
        Me.cpEvenBack.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ImageIndex = 2
        Me.Label2.ImageList = Me.LargeImages
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(270, 29)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "      Alternating Colors"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSSProperties
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(300, 331)
        Me.Controls.Add(Me.groupColors)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSSProperties"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Page Setup"
        CType(Me.groupColors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupColors.ResumeLayout(False)
        Me.groupColors.PerformLayout()
        CType(Me.cpOddFore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cpOddBack.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cpEvenFore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cpEvenBack.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents groupColors As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cpOddFore As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cpOddBack As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cpEvenFore As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cpEvenBack As DevExpress.XtraEditors.ColorEdit
End Class
