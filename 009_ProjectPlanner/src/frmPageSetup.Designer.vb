<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPageSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPageSetup))
        Me.ckUseScaling = New DevExpress.XtraEditors.CheckEdit()
        Me.grpScaling = New DevExpress.XtraEditors.GroupControl()
        Me.lblPagesWide = New DevExpress.XtraEditors.LabelControl()
        Me.spinPagesWide = New DevExpress.XtraEditors.SpinEdit()
        Me.lblTall = New DevExpress.XtraEditors.LabelControl()
        Me.spinPagesTall = New DevExpress.XtraEditors.SpinEdit()
        Me.grpCentering = New DevExpress.XtraEditors.GroupControl()
        Me.ckHorizontal = New DevExpress.XtraEditors.CheckEdit()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.ckVertical = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.ckUseScaling.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpScaling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpScaling.SuspendLayout()
        CType(Me.spinPagesWide.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinPagesTall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCentering, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCentering.SuspendLayout()
        CType(Me.ckHorizontal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckVertical.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ckUseScaling
        '
        Me.ckUseScaling.Location = New System.Drawing.Point(12, 12)
        Me.ckUseScaling.Name = "ckUseScaling"
        Me.ckUseScaling.Properties.Caption = "Use Print Scaling"
        Me.ckUseScaling.Size = New System.Drawing.Size(145, 15)
        Me.ckUseScaling.TabIndex = 0
        '
        'grpScaling
        '
        Me.grpScaling.Controls.Add(Me.lblPagesWide)
        Me.grpScaling.Controls.Add(Me.spinPagesWide)
        Me.grpScaling.Controls.Add(Me.lblTall)
        Me.grpScaling.Controls.Add(Me.spinPagesTall)
        Me.grpScaling.Location = New System.Drawing.Point(12, 33)
        Me.grpScaling.Name = "grpScaling"
        Me.grpScaling.Size = New System.Drawing.Size(200, 96)
        Me.grpScaling.TabIndex = 1
        Me.grpScaling.Text = "Scale Document To"
        '
        'lblPagesWide
        '
        Me.lblPagesWide.Location = New System.Drawing.Point(101, 61)
        Me.lblPagesWide.Name = "lblPagesWide"
        Me.lblPagesWide.Size = New System.Drawing.Size(56, 13)
        Me.lblPagesWide.TabIndex = 3
        Me.lblPagesWide.Text = "Pages Wide"
        '
        'spinPagesWide
        '
        Me.spinPagesWide.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinPagesWide.Location = New System.Drawing.Point(18, 58)
        Me.spinPagesWide.Name = "spinPagesWide"
        Me.spinPagesWide.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinPagesWide.Properties.MaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinPagesWide.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinPagesWide.Size = New System.Drawing.Size(60, 20)
        Me.spinPagesWide.TabIndex = 2
        '
        'lblTall
        '
        Me.lblTall.Location = New System.Drawing.Point(101, 35)
        Me.lblTall.Name = "lblTall"
        Me.lblTall.Size = New System.Drawing.Size(63, 13)
        Me.lblTall.TabIndex = 1
        Me.lblTall.Text = "Pages Tall by"
        '
        'spinPagesTall
        '
        Me.spinPagesTall.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinPagesTall.Location = New System.Drawing.Point(18, 32)
        Me.spinPagesTall.Name = "spinPagesTall"
        Me.spinPagesTall.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinPagesTall.Size = New System.Drawing.Size(60, 20)
        Me.spinPagesTall.TabIndex = 0
        '
        'grpCentering
        '
        Me.grpCentering.Controls.Add(Me.ckVertical)
        Me.grpCentering.Controls.Add(Me.ckHorizontal)
        Me.grpCentering.Location = New System.Drawing.Point(236, 33)
        Me.grpCentering.Name = "grpCentering"
        Me.grpCentering.Size = New System.Drawing.Size(200, 96)
        Me.grpCentering.TabIndex = 2
        Me.grpCentering.Text = "Centering"
        '
        'ckHorizontal
        '
        Me.ckHorizontal.Location = New System.Drawing.Point(23, 35)
        Me.ckHorizontal.Name = "ckHorizontal"
        Me.ckHorizontal.Properties.Caption = "Horizontal"
        Me.ckHorizontal.Size = New System.Drawing.Size(158, 15)
        Me.ckHorizontal.TabIndex = 0
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Back_32x32h.png")
        Me.LargeImages.Images.SetKeyName(1, "Forward_32x32h.png")
        Me.LargeImages.Images.SetKeyName(2, "CloseHeaderAndFooter_32x32h.png")
        Me.LargeImages.Images.SetKeyName(3, "BO_Validation_32x32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(300, 182)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(93, 37)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 3
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(62, 182)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(95, 37)
        Me.btnAccept.TabIndex = 5
        Me.btnAccept.Text = "Accept"
        '
        'ckVertical
        '
        Me.ckVertical.Location = New System.Drawing.Point(23, 58)
        Me.ckVertical.Name = "ckVertical"
        Me.ckVertical.Properties.Caption = "Vertical"
        Me.ckVertical.Size = New System.Drawing.Size(75, 15)
        Me.ckVertical.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 144)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "Orientation:"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(86, 141)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(126, 20)
        Me.ComboBoxEdit1.TabIndex = 8
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(300, 139)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(93, 23)
        Me.SimpleButton1.TabIndex = 9
        Me.SimpleButton1.Text = "Print Preview"
        '
        'frmPageSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(479, 228)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.ComboBoxEdit1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.grpCentering)
        Me.Controls.Add(Me.grpScaling)
        Me.Controls.Add(Me.ckUseScaling)
        Me.Name = "frmPageSetup"
        Me.Text = "frmPageSetup"
        CType(Me.ckUseScaling.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpScaling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpScaling.ResumeLayout(False)
        Me.grpScaling.PerformLayout()
        CType(Me.spinPagesWide.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinPagesTall.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCentering, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCentering.ResumeLayout(False)
        CType(Me.ckHorizontal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckVertical.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ckUseScaling As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grpScaling As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPagesWide As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinPagesWide As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblTall As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinPagesTall As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents grpCentering As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckHorizontal As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ckVertical As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
