<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBarCheckout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBarCheckout))
        Me.grpReference = New DevExpress.XtraEditors.GroupControl()
        Me.btnScan = New DevExpress.XtraEditors.SimpleButton()
        Me.smallImges = New System.Windows.Forms.ImageList(Me.components)
        Me.txtReference = New DevExpress.XtraEditors.TextEdit()
        Me.grpDetails = New DevExpress.XtraEditors.GroupControl()
        Me.memoDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.grpCheckout = New DevExpress.XtraEditors.GroupControl()
        Me.cboAccount = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblAccount = New DevExpress.XtraEditors.LabelControl()
        Me.btnCheckedOutBy = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCheckedOutBy = New DevExpress.XtraEditors.TextEdit()
        Me.lblCheckoutBy = New DevExpress.XtraEditors.LabelControl()
        Me.cboCheckoutReason = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCheckoutReason = New DevExpress.XtraEditors.LabelControl()
        Me.spinQuantity = New DevExpress.XtraEditors.SpinEdit()
        Me.lblQuantity = New DevExpress.XtraEditors.LabelControl()
        Me.medImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.bsParts = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCMainDataSet = New LanbeRex.MCMainDataSet()
        Me.taInventory = New LanbeRex.MCMainDataSetTableAdapters.InventoryTableAdapter()
        CType(Me.grpReference, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReference.SuspendLayout()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetails.SuspendLayout()
        CType(Me.memoDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCheckout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCheckout.SuspendLayout()
        CType(Me.cboAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckedOutBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCheckoutReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpReference
        '
        Me.grpReference.Controls.Add(Me.btnScan)
        Me.grpReference.Controls.Add(Me.txtReference)
        Me.grpReference.Location = New System.Drawing.Point(8, 5)
        Me.grpReference.Name = "grpReference"
        Me.grpReference.Size = New System.Drawing.Size(387, 80)
        Me.grpReference.TabIndex = 0
        Me.grpReference.Text = "Reference ID"
        '
        'btnScan
        '
        Me.btnScan.ImageIndex = 0
        Me.btnScan.ImageList = Me.smallImges
        Me.btnScan.Location = New System.Drawing.Point(240, 39)
        Me.btnScan.Name = "btnScan"
        Me.btnScan.Size = New System.Drawing.Size(22, 20)
        Me.btnScan.TabIndex = 1
        '
        'smallImges
        '
        Me.smallImges.ImageStream = CType(resources.GetObject("smallImges.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImges.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImges.Images.SetKeyName(0, "Barcode scanning.png")
        '
        'txtReference
        '
        Me.txtReference.Location = New System.Drawing.Point(17, 39)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(210, 20)
        Me.txtReference.TabIndex = 0
        '
        'grpDetails
        '
        Me.grpDetails.Controls.Add(Me.memoDetails)
        Me.grpDetails.Location = New System.Drawing.Point(8, 96)
        Me.grpDetails.Name = "grpDetails"
        Me.grpDetails.Size = New System.Drawing.Size(386, 73)
        Me.grpDetails.TabIndex = 1
        Me.grpDetails.Text = "Part Details"
        '
        'memoDetails
        '
        Me.memoDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.memoDetails.Location = New System.Drawing.Point(2, 21)
        Me.memoDetails.Name = "memoDetails"
        Me.memoDetails.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memoDetails.Properties.Appearance.Options.UseFont = True
        Me.memoDetails.Properties.ReadOnly = True
        Me.memoDetails.Size = New System.Drawing.Size(382, 50)
        Me.memoDetails.TabIndex = 0
        Me.memoDetails.UseOptimizedRendering = True
        '
        'grpCheckout
        '
        Me.grpCheckout.Controls.Add(Me.cboAccount)
        Me.grpCheckout.Controls.Add(Me.lblAccount)
        Me.grpCheckout.Controls.Add(Me.btnCheckedOutBy)
        Me.grpCheckout.Controls.Add(Me.txtCheckedOutBy)
        Me.grpCheckout.Controls.Add(Me.lblCheckoutBy)
        Me.grpCheckout.Controls.Add(Me.cboCheckoutReason)
        Me.grpCheckout.Controls.Add(Me.lblCheckoutReason)
        Me.grpCheckout.Controls.Add(Me.spinQuantity)
        Me.grpCheckout.Controls.Add(Me.lblQuantity)
        Me.grpCheckout.Location = New System.Drawing.Point(10, 183)
        Me.grpCheckout.Name = "grpCheckout"
        Me.grpCheckout.Size = New System.Drawing.Size(384, 173)
        Me.grpCheckout.TabIndex = 2
        Me.grpCheckout.Text = "CHECKOUT DETAILS"
        '
        'cboAccount
        '
        Me.cboAccount.Location = New System.Drawing.Point(150, 138)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAccount.Size = New System.Drawing.Size(145, 20)
        Me.cboAccount.TabIndex = 46
        '
        'lblAccount
        '
        Me.lblAccount.Location = New System.Drawing.Point(15, 141)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Size = New System.Drawing.Size(43, 13)
        Me.lblAccount.TabIndex = 43
        Me.lblAccount.Text = "Account:"
        '
        'btnCheckedOutBy
        '
        Me.btnCheckedOutBy.Location = New System.Drawing.Point(314, 106)
        Me.btnCheckedOutBy.Name = "btnCheckedOutBy"
        Me.btnCheckedOutBy.Size = New System.Drawing.Size(56, 20)
        Me.btnCheckedOutBy.TabIndex = 42
        Me.btnCheckedOutBy.Text = "Select"
        '
        'txtCheckedOutBy
        '
        Me.txtCheckedOutBy.Location = New System.Drawing.Point(150, 106)
        Me.txtCheckedOutBy.Name = "txtCheckedOutBy"
        Me.txtCheckedOutBy.Size = New System.Drawing.Size(145, 20)
        Me.txtCheckedOutBy.TabIndex = 41
        '
        'lblCheckoutBy
        '
        Me.lblCheckoutBy.Location = New System.Drawing.Point(15, 107)
        Me.lblCheckoutBy.Name = "lblCheckoutBy"
        Me.lblCheckoutBy.Size = New System.Drawing.Size(81, 13)
        Me.lblCheckoutBy.TabIndex = 40
        Me.lblCheckoutBy.Text = "Checked Out By:"
        '
        'cboCheckoutReason
        '
        Me.cboCheckoutReason.EditValue = "Normal Checkout"
        Me.cboCheckoutReason.Location = New System.Drawing.Point(147, 67)
        Me.cboCheckoutReason.Name = "cboCheckoutReason"
        Me.cboCheckoutReason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCheckoutReason.Properties.Items.AddRange(New Object() {"Normal Checkout", "Work Order Usage", "Issue Resolution", "Item Received"})
        Me.cboCheckoutReason.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboCheckoutReason.Size = New System.Drawing.Size(148, 20)
        Me.cboCheckoutReason.TabIndex = 39
        '
        'lblCheckoutReason
        '
        Me.lblCheckoutReason.Location = New System.Drawing.Point(15, 74)
        Me.lblCheckoutReason.Name = "lblCheckoutReason"
        Me.lblCheckoutReason.Size = New System.Drawing.Size(88, 13)
        Me.lblCheckoutReason.TabIndex = 38
        Me.lblCheckoutReason.Text = "Checkout Reason:"
        '
        'spinQuantity
        '
        Me.spinQuantity.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinQuantity.Location = New System.Drawing.Point(147, 33)
        Me.spinQuantity.Name = "spinQuantity"
        Me.spinQuantity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinQuantity.Size = New System.Drawing.Size(73, 20)
        Me.spinQuantity.TabIndex = 37
        '
        'lblQuantity
        '
        Me.lblQuantity.Location = New System.Drawing.Point(15, 36)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(111, 13)
        Me.lblQuantity.TabIndex = 36
        Me.lblQuantity.Text = "Quantity Checked Out:"
        '
        'medImages
        '
        Me.medImages.ImageStream = CType(resources.GetObject("medImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.medImages.TransparentColor = System.Drawing.Color.Transparent
        Me.medImages.Images.SetKeyName(0, "Close24h.png")
        Me.medImages.Images.SetKeyName(1, "Save 24h.png")
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.ImageIndex = 1
        Me.btnSaveChanges.ImageList = Me.medImages
        Me.btnSaveChanges.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSaveChanges.Location = New System.Drawing.Point(59, 370)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(91, 51)
        Me.btnSaveChanges.TabIndex = 3
        Me.btnSaveChanges.Text = "Record Changes"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImageIndex = 0
        Me.btnClose.ImageList = Me.medImages
        Me.btnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnClose.Location = New System.Drawing.Point(259, 370)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(91, 51)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        '
        'bsParts
        '
        Me.bsParts.DataMember = "Inventory"
        Me.bsParts.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taInventory
        '
        Me.taInventory.ClearBeforeFill = True
        '
        'frmBarCheckout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(407, 433)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Controls.Add(Me.grpCheckout)
        Me.Controls.Add(Me.grpDetails)
        Me.Controls.Add(Me.grpReference)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmBarCheckout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Barcode Checkout"
        CType(Me.grpReference, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReference.ResumeLayout(False)
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetails.ResumeLayout(False)
        CType(Me.memoDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCheckout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCheckout.ResumeLayout(False)
        Me.grpCheckout.PerformLayout()
        CType(Me.cboAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckedOutBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCheckoutReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpReference As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnScan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents smallImges As System.Windows.Forms.ImageList
    Friend WithEvents txtReference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpDetails As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpCheckout As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblAccount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCheckedOutBy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCheckedOutBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCheckoutBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCheckoutReason As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCheckoutReason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinQuantity As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblQuantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memoDetails As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents medImages As System.Windows.Forms.ImageList
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboAccount As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents bsParts As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As LanbeRex.MCMainDataSet
    Friend WithEvents taInventory As LanbeRex.MCMainDataSetTableAdapters.InventoryTableAdapter

End Class
