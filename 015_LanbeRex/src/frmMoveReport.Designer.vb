<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMoveReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMoveReport))
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDialogTitle = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ckUseAllDates = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dateEnd = New DevExpress.XtraEditors.DateEdit()
        Me.dateStart = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ckUseAllTypes = New DevExpress.XtraEditors.CheckEdit()
        Me.cboCheckoutReason = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.groupAccount = New DevExpress.XtraEditors.GroupControl()
        Me.btnUseAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAccount = New DevExpress.XtraEditors.TextEdit()
        Me.grpItem = New DevExpress.XtraEditors.GroupControl()
        Me.btnPartUseAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelPart = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPart = New DevExpress.XtraEditors.TextEdit()
        Me.lblGroupBy = New DevExpress.XtraEditors.LabelControl()
        Me.cboGroupBy = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ckUseAllDates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.ckUseAllTypes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCheckoutReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupAccount.SuspendLayout()
        CType(Me.txtAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpItem.SuspendLayout()
        CType(Me.txtPart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGroupBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(273, 415)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(81, 50)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "Cancel"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Parts_Move_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(3, "Check out cart 32h.png")
        '
        'btnSelect
        '
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSelect.ImageIndex = 1
        Me.btnSelect.ImageList = Me.LargeImages
        Me.btnSelect.Location = New System.Drawing.Point(19, 415)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(81, 49)
        Me.btnSelect.TabIndex = 27
        Me.btnSelect.Text = "Accept"
        '
        'lblDialogTitle
        '
        Me.lblDialogTitle.AutoSize = True
        Me.lblDialogTitle.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDialogTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDialogTitle.ImageIndex = 0
        Me.lblDialogTitle.ImageList = Me.LargeImages
        Me.lblDialogTitle.Location = New System.Drawing.Point(14, 9)
        Me.lblDialogTitle.Name = "lblDialogTitle"
        Me.lblDialogTitle.Size = New System.Drawing.Size(257, 29)
        Me.lblDialogTitle.TabIndex = 26
        Me.lblDialogTitle.Text = "       Parts Movement"
        Me.lblDialogTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ckUseAllDates)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.dateEnd)
        Me.GroupControl1.Controls.Add(Me.dateStart)
        Me.GroupControl1.Location = New System.Drawing.Point(19, 49)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(335, 96)
        Me.GroupControl1.TabIndex = 29
        Me.GroupControl1.Text = "Date Range Selection"
        '
        'ckUseAllDates
        '
        Me.ckUseAllDates.Location = New System.Drawing.Point(113, 69)
        Me.ckUseAllDates.Name = "ckUseAllDates"
        Me.ckUseAllDates.Properties.Caption = "Use All Dates"
        Me.ckUseAllDates.Size = New System.Drawing.Size(108, 15)
        Me.ckUseAllDates.TabIndex = 32
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(200, 24)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "End Date"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(29, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Start Date"
        '
        'dateEnd
        '
        Me.dateEnd.EditValue = Nothing
        Me.dateEnd.Location = New System.Drawing.Point(200, 43)
        Me.dateEnd.Name = "dateEnd"
        Me.dateEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateEnd.Size = New System.Drawing.Size(108, 20)
        Me.dateEnd.TabIndex = 1
        '
        'dateStart
        '
        Me.dateStart.EditValue = Nothing
        Me.dateStart.Location = New System.Drawing.Point(29, 43)
        Me.dateStart.Name = "dateStart"
        Me.dateStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateStart.Size = New System.Drawing.Size(108, 20)
        Me.dateStart.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.ckUseAllTypes)
        Me.GroupControl2.Controls.Add(Me.cboCheckoutReason)
        Me.GroupControl2.Location = New System.Drawing.Point(19, 221)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(335, 71)
        Me.GroupControl2.TabIndex = 30
        Me.GroupControl2.Text = "Activity Type"
        '
        'ckUseAllTypes
        '
        Me.ckUseAllTypes.EditValue = True
        Me.ckUseAllTypes.Location = New System.Drawing.Point(200, 39)
        Me.ckUseAllTypes.Name = "ckUseAllTypes"
        Me.ckUseAllTypes.Properties.Caption = "Use All Types"
        Me.ckUseAllTypes.Size = New System.Drawing.Size(108, 15)
        Me.ckUseAllTypes.TabIndex = 31
        '
        'cboCheckoutReason
        '
        Me.cboCheckoutReason.EditValue = "Normal Checkout"
        Me.cboCheckoutReason.Location = New System.Drawing.Point(29, 37)
        Me.cboCheckoutReason.Name = "cboCheckoutReason"
        Me.cboCheckoutReason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCheckoutReason.Properties.Items.AddRange(New Object() {"Normal Checkout", "Work Order Usage", "Issue Resolution", "Item Received", "Transfer In", "Transfer Out", "Created"})
        Me.cboCheckoutReason.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboCheckoutReason.Size = New System.Drawing.Size(126, 20)
        Me.cboCheckoutReason.TabIndex = 30
        '
        'groupAccount
        '
        Me.groupAccount.Controls.Add(Me.btnUseAll)
        Me.groupAccount.Controls.Add(Me.btnAccount)
        Me.groupAccount.Controls.Add(Me.txtAccount)
        Me.groupAccount.Location = New System.Drawing.Point(19, 298)
        Me.groupAccount.Name = "groupAccount"
        Me.groupAccount.Size = New System.Drawing.Size(335, 70)
        Me.groupAccount.TabIndex = 36
        Me.groupAccount.Text = "Account Selection"
        '
        'btnUseAll
        '
        Me.btnUseAll.Location = New System.Drawing.Point(259, 36)
        Me.btnUseAll.Name = "btnUseAll"
        Me.btnUseAll.Size = New System.Drawing.Size(49, 18)
        Me.btnUseAll.TabIndex = 34
        Me.btnUseAll.Text = "Use All"
        '
        'btnAccount
        '
        Me.btnAccount.Location = New System.Drawing.Point(187, 36)
        Me.btnAccount.Name = "btnAccount"
        Me.btnAccount.Size = New System.Drawing.Size(65, 18)
        Me.btnAccount.TabIndex = 33
        Me.btnAccount.Text = "Select"
        '
        'txtAccount
        '
        Me.txtAccount.EditValue = "Use All"
        Me.txtAccount.Location = New System.Drawing.Point(29, 34)
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.Properties.ReadOnly = True
        Me.txtAccount.Size = New System.Drawing.Size(145, 20)
        Me.txtAccount.TabIndex = 32
        '
        'grpItem
        '
        Me.grpItem.Controls.Add(Me.btnPartUseAll)
        Me.grpItem.Controls.Add(Me.btnSelPart)
        Me.grpItem.Controls.Add(Me.txtPart)
        Me.grpItem.Location = New System.Drawing.Point(19, 151)
        Me.grpItem.Name = "grpItem"
        Me.grpItem.Size = New System.Drawing.Size(335, 64)
        Me.grpItem.TabIndex = 37
        Me.grpItem.Text = "Inventory Item"
        '
        'btnPartUseAll
        '
        Me.btnPartUseAll.Location = New System.Drawing.Point(255, 31)
        Me.btnPartUseAll.Name = "btnPartUseAll"
        Me.btnPartUseAll.Size = New System.Drawing.Size(49, 18)
        Me.btnPartUseAll.TabIndex = 37
        Me.btnPartUseAll.Text = "Use All"
        '
        'btnSelPart
        '
        Me.btnSelPart.Location = New System.Drawing.Point(183, 31)
        Me.btnSelPart.Name = "btnSelPart"
        Me.btnSelPart.Size = New System.Drawing.Size(65, 18)
        Me.btnSelPart.TabIndex = 36
        Me.btnSelPart.Text = "Select"
        '
        'txtPart
        '
        Me.txtPart.EditValue = "Use All"
        Me.txtPart.Location = New System.Drawing.Point(25, 29)
        Me.txtPart.Name = "txtPart"
        Me.txtPart.Properties.ReadOnly = True
        Me.txtPart.Size = New System.Drawing.Size(145, 20)
        Me.txtPart.TabIndex = 35
        '
        'lblGroupBy
        '
        Me.lblGroupBy.Location = New System.Drawing.Point(48, 386)
        Me.lblGroupBy.Name = "lblGroupBy"
        Me.lblGroupBy.Size = New System.Drawing.Size(48, 13)
        Me.lblGroupBy.TabIndex = 38
        Me.lblGroupBy.Text = "Group By:"
        Me.lblGroupBy.Visible = False
        '
        'cboGroupBy
        '
        Me.cboGroupBy.EditValue = "Normal Checkout"
        Me.cboGroupBy.Location = New System.Drawing.Point(174, 383)
        Me.cboGroupBy.Name = "cboGroupBy"
        Me.cboGroupBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboGroupBy.Properties.Items.AddRange(New Object() {"Normal Checkout", "Work Order Usage", "Issue Resolution", "Item Received", "Transfer In", "Transfer Out", "Created"})
        Me.cboGroupBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboGroupBy.Size = New System.Drawing.Size(149, 20)
        Me.cboGroupBy.TabIndex = 39
        Me.cboGroupBy.Visible = False
        '
        'frmMoveReport
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(372, 471)
        Me.Controls.Add(Me.cboGroupBy)
        Me.Controls.Add(Me.lblGroupBy)
        Me.Controls.Add(Me.grpItem)
        Me.Controls.Add(Me.groupAccount)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.lblDialogTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMoveReport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report Setup"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.ckUseAllDates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.ckUseAllTypes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCheckoutReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAccount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupAccount.ResumeLayout(False)
        CType(Me.txtAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpItem.ResumeLayout(False)
        CType(Me.txtPart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGroupBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDialogTitle As System.Windows.Forms.Label
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dateStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckUseAllTypes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboCheckoutReason As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents groupAccount As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnUseAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccount As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAccount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ckUseAllDates As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grpItem As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnPartUseAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelPart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblGroupBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboGroupBy As DevExpress.XtraEditors.ComboBoxEdit
End Class
