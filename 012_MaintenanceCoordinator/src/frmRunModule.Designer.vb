<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRunModule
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRunModule))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.imagesButtons = New System.Windows.Forms.ImageList(Me.components)
        Me.marqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.lblModule = New System.Windows.Forms.Label()
        CType(Me.marqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 150
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(28, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Starting Module:"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(238, 96)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(76, 22)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        '
        'imagesButtons
        '
        Me.imagesButtons.ImageStream = CType(resources.GetObject("imagesButtons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagesButtons.TransparentColor = System.Drawing.Color.Transparent
        Me.imagesButtons.Images.SetKeyName(0, "Exit_32h.png")
        Me.imagesButtons.Images.SetKeyName(1, "Work_Schedule_32h.png")
        Me.imagesButtons.Images.SetKeyName(2, "WorkOrder_32h.png")
        Me.imagesButtons.Images.SetKeyName(3, "Inventory_32h.png")
        Me.imagesButtons.Images.SetKeyName(4, "Assets_32h.png")
        Me.imagesButtons.Images.SetKeyName(5, "shoppingcart_full.png")
        Me.imagesButtons.Images.SetKeyName(6, "ContactsVendors_32h.png")
        Me.imagesButtons.Images.SetKeyName(7, "briefcase32h.png")
        Me.imagesButtons.Images.SetKeyName(8, "Humanresources_32h.png")
        Me.imagesButtons.Images.SetKeyName(9, "Circular_Saw_32h.png")
        Me.imagesButtons.Images.SetKeyName(10, "training_32h.png")
        Me.imagesButtons.Images.SetKeyName(11, "Reports+Charts32h.png")
        Me.imagesButtons.Images.SetKeyName(12, "ProjectsDesigner_32h.png")
        Me.imagesButtons.Images.SetKeyName(13, "FormsDesigner_32h.png")
        Me.imagesButtons.Images.SetKeyName(14, "risks_32h.png")
        Me.imagesButtons.Images.SetKeyName(15, "warnings_32h.png")
        Me.imagesButtons.Images.SetKeyName(16, "MC_HardHat.png")
        Me.imagesButtons.Images.SetKeyName(17, "SafetyMgr_32h.png")
        Me.imagesButtons.Images.SetKeyName(18, "MobileDevices32h.png")
        Me.imagesButtons.Images.SetKeyName(19, "businessmen.png")
        '
        'marqueeProgressBarControl1
        '
        Me.marqueeProgressBarControl1.EditValue = 0
        Me.marqueeProgressBarControl1.Location = New System.Drawing.Point(12, 78)
        Me.marqueeProgressBarControl1.Name = "marqueeProgressBarControl1"
        Me.marqueeProgressBarControl1.Size = New System.Drawing.Size(319, 12)
        Me.marqueeProgressBarControl1.TabIndex = 11
        '
        'lblModule
        '
        Me.lblModule.AutoSize = True
        Me.lblModule.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModule.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblModule.ImageIndex = 1
        Me.lblModule.ImageList = Me.imagesButtons
        Me.lblModule.Location = New System.Drawing.Point(23, 31)
        Me.lblModule.Name = "lblModule"
        Me.lblModule.Size = New System.Drawing.Size(272, 25)
        Me.lblModule.TabIndex = 4
        Me.lblModule.Text = "      Maintenance Scheduler"
        Me.lblModule.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmRunModule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(343, 128)
        Me.ControlBox = False
        Me.Controls.Add(Me.marqueeProgressBarControl1)
        Me.Controls.Add(Me.lblModule)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmRunModule"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "RUN MODULE"
        CType(Me.marqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents imagesButtons As System.Windows.Forms.ImageList
    Friend WithEvents lblModule As System.Windows.Forms.Label
    Private WithEvents marqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl
End Class
