<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheckout))
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.lblQuantity = New DevExpress.XtraEditors.LabelControl()
        Me.spinQuantity = New DevExpress.XtraEditors.SpinEdit()
        Me.lblCheckoutReason = New DevExpress.XtraEditors.LabelControl()
        Me.cboCheckoutReason = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCheckoutBy = New DevExpress.XtraEditors.LabelControl()
        Me.txtCheckedOutBy = New DevExpress.XtraEditors.TextEdit()
        Me.btnCheckedOutBy = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAccount = New DevExpress.XtraEditors.LabelControl()
        Me.cboAccount = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.spinQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCheckoutReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckedOutBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Check out cart 32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Close2_32h.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 0
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(214, 25)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "       Parts Checkout"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(237, 198)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(81, 50)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "Cancel"
        '
        'btnSelect
        '
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSelect.ImageIndex = 1
        Me.btnSelect.ImageList = Me.LargeImages
        Me.btnSelect.Location = New System.Drawing.Point(30, 198)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(81, 49)
        Me.btnSelect.TabIndex = 24
        Me.btnSelect.Text = "Accept"
        '
        'lblQuantity
        '
        Me.lblQuantity.Location = New System.Drawing.Point(12, 47)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(111, 13)
        Me.lblQuantity.TabIndex = 26
        Me.lblQuantity.Text = "Quantity Checked Out:"
        '
        'spinQuantity
        '
        Me.spinQuantity.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinQuantity.Location = New System.Drawing.Point(144, 44)
        Me.spinQuantity.Name = "spinQuantity"
        Me.spinQuantity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinQuantity.Size = New System.Drawing.Size(73, 20)
        Me.spinQuantity.TabIndex = 27
        '
        'lblCheckoutReason
        '
        Me.lblCheckoutReason.Location = New System.Drawing.Point(12, 85)
        Me.lblCheckoutReason.Name = "lblCheckoutReason"
        Me.lblCheckoutReason.Size = New System.Drawing.Size(88, 13)
        Me.lblCheckoutReason.TabIndex = 28
        Me.lblCheckoutReason.Text = "Checkout Reason:"
        '
        'cboCheckoutReason
        '
        Me.cboCheckoutReason.EditValue = "Normal Checkout"
        Me.cboCheckoutReason.Location = New System.Drawing.Point(144, 78)
        Me.cboCheckoutReason.Name = "cboCheckoutReason"
        Me.cboCheckoutReason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCheckoutReason.Properties.Items.AddRange(New Object() {"Normal Checkout", "Work Order Usage", "Issue Resolution", "Item Received"})
        Me.cboCheckoutReason.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboCheckoutReason.Size = New System.Drawing.Size(126, 20)
        Me.cboCheckoutReason.TabIndex = 29
        '
        'lblCheckoutBy
        '
        Me.lblCheckoutBy.Location = New System.Drawing.Point(12, 118)
        Me.lblCheckoutBy.Name = "lblCheckoutBy"
        Me.lblCheckoutBy.Size = New System.Drawing.Size(81, 13)
        Me.lblCheckoutBy.TabIndex = 30
        Me.lblCheckoutBy.Text = "Checked Out By:"
        '
        'txtCheckedOutBy
        '
        Me.txtCheckedOutBy.Location = New System.Drawing.Point(144, 115)
        Me.txtCheckedOutBy.Name = "txtCheckedOutBy"
        Me.txtCheckedOutBy.Size = New System.Drawing.Size(136, 20)
        Me.txtCheckedOutBy.TabIndex = 31
        '
        'btnCheckedOutBy
        '
        Me.btnCheckedOutBy.Location = New System.Drawing.Point(289, 112)
        Me.btnCheckedOutBy.Name = "btnCheckedOutBy"
        Me.btnCheckedOutBy.Size = New System.Drawing.Size(56, 23)
        Me.btnCheckedOutBy.TabIndex = 32
        Me.btnCheckedOutBy.Text = "Select"
        '
        'lblAccount
        '
        Me.lblAccount.Location = New System.Drawing.Point(12, 152)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Size = New System.Drawing.Size(43, 13)
        Me.lblAccount.TabIndex = 33
        Me.lblAccount.Text = "Account:"
        '
        'cboAccount
        '
        Me.cboAccount.Location = New System.Drawing.Point(144, 152)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAccount.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboAccount.Size = New System.Drawing.Size(136, 20)
        Me.cboAccount.TabIndex = 36
        '
        'frmCheckout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(359, 265)
        Me.Controls.Add(Me.cboAccount)
        Me.Controls.Add(Me.lblAccount)
        Me.Controls.Add(Me.btnCheckedOutBy)
        Me.Controls.Add(Me.txtCheckedOutBy)
        Me.Controls.Add(Me.lblCheckoutBy)
        Me.Controls.Add(Me.cboCheckoutReason)
        Me.Controls.Add(Me.lblCheckoutReason)
        Me.Controls.Add(Me.spinQuantity)
        Me.Controls.Add(Me.lblQuantity)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCheckout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Movement"
        CType(Me.spinQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCheckoutReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckedOutBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblQuantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinQuantity As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblCheckoutReason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCheckoutReason As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCheckoutBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCheckedOutBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCheckedOutBy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAccount As DevExpress.XtraEditors.ComboBoxEdit
End Class
