<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddNewPart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddNewPart))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.MediumImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.lblPartNo = New System.Windows.Forms.Label()
        Me.txtPartNo = New DevExpress.XtraEditors.TextEdit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter the Required Information Below:"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Check out cart 32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Close2_32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 1
        Me.btnCancel.ImageList = Me.MediumImages
        Me.btnCancel.Location = New System.Drawing.Point(194, 123)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(81, 35)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        '
        'MediumImages
        '
        Me.MediumImages.ImageStream = CType(resources.GetObject("MediumImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MediumImages.TransparentColor = System.Drawing.Color.Transparent
        Me.MediumImages.Images.SetKeyName(0, "check2_24h.png")
        Me.MediumImages.Images.SetKeyName(1, "Close 24h.png")
        '
        'btnSelect
        '
        Me.btnSelect.ImageIndex = 0
        Me.btnSelect.ImageList = Me.MediumImages
        Me.btnSelect.Location = New System.Drawing.Point(31, 121)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(81, 37)
        Me.btnSelect.TabIndex = 5
        Me.btnSelect.Text = "Accept"
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(13, 48)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(87, 13)
        Me.lblDescription.TabIndex = 1
        Me.lblDescription.Text = "Part Description:"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(106, 45)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.MaxLength = 40
        Me.txtDescription.Size = New System.Drawing.Size(187, 20)
        Me.txtDescription.TabIndex = 2
        '
        'lblPartNo
        '
        Me.lblPartNo.AutoSize = True
        Me.lblPartNo.Location = New System.Drawing.Point(13, 81)
        Me.lblPartNo.Name = "lblPartNo"
        Me.lblPartNo.Size = New System.Drawing.Size(71, 13)
        Me.lblPartNo.TabIndex = 3
        Me.lblPartNo.Text = "Part Number:"
        '
        'txtPartNo
        '
        Me.txtPartNo.Location = New System.Drawing.Point(106, 78)
        Me.txtPartNo.Name = "txtPartNo"
        Me.txtPartNo.Properties.MaxLength = 40
        Me.txtPartNo.Size = New System.Drawing.Size(187, 20)
        Me.txtPartNo.TabIndex = 4
        '
        'frmAddNewPart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(306, 168)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtPartNo)
        Me.Controls.Add(Me.lblPartNo)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAddNewPart"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Inventory Record"
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MediumImages As System.Windows.Forms.ImageList
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPartNo As System.Windows.Forms.Label
    Friend WithEvents txtPartNo As DevExpress.XtraEditors.TextEdit
End Class
