Partial Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentStatusLayoutAndLookupGrid()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem59 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim StyleFormatCondition2 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        '
        'dateOrdered
        '
        Me.dateOrdered.EditValue = Nothing
        Me.dateOrdered.Location = New System.Drawing.Point(136, 256)
        Me.dateOrdered.MenuManager = Me.RibbonControl1
        Me.dateOrdered.Name = "dateOrdered"
        Me.dateOrdered.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOrdered.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOrdered.Size = New System.Drawing.Size(113, 20)
        Me.dateOrdered.StyleController = Me.LayoutControl2
        Me.dateOrdered.TabIndex = 4
        '
        'ckIsBlacket
        '
        Me.ckIsBlacket.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPurchase, "IsBlanket", True))
        Me.ckIsBlacket.Location = New System.Drawing.Point(24, 43)
        Me.ckIsBlacket.MenuManager = Me.RibbonControl1
        Me.ckIsBlacket.Name = "ckIsBlacket"
        Me.ckIsBlacket.Properties.Caption = "Blanket Purchase Order"
        Me.ckIsBlacket.Size = New System.Drawing.Size(424, 15)
        Me.ckIsBlacket.StyleController = Me.LayoutControl2
        Me.ckIsBlacket.TabIndex = 7
        '
        'datePromised
        '
        Me.datePromised.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPurchase, "DatePromised", True))
        Me.datePromised.EditValue = Nothing
        Me.datePromised.Location = New System.Drawing.Point(365, 256)
        Me.datePromised.MenuManager = Me.RibbonControl1
        Me.datePromised.Name = "datePromised"
        Me.datePromised.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datePromised.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.datePromised.Size = New System.Drawing.Size(119, 20)
        Me.datePromised.StyleController = Me.LayoutControl2
        Me.datePromised.TabIndex = 5
        '
        'cboStatus
        '
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsPurchase, "Status", True))
        Me.cboStatus.EditValue = "(0) On-Hold"
        Me.cboStatus.Location = New System.Drawing.Point(757, 43)
        Me.cboStatus.MenuManager = Me.RibbonControl1
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("On Hold", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Waiting Approval", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("On Order", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Completed", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Canceled", 4, 4)})
        Me.cboStatus.Properties.SmallImages = Me.gridImages
        Me.cboStatus.Size = New System.Drawing.Size(163, 20)
        Me.cboStatus.StyleController = Me.LayoutControl2
        ToolTipTitleItem29.Text = "Purchase Document Status"
        ToolTipItem59.LeftIndent = 6
        ToolTipItem59.Text = "Specifies the status of the selected document"
        SuperToolTip20.Items.Add(ToolTipTitleItem29)
        SuperToolTip20.Items.Add(ToolTipItem59)
        Me.cboStatus.SuperTip = SuperToolTip20
        Me.cboStatus.TabIndex = 24
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.CustomizationFormText = "LayoutControlGroup7"
        Me.LayoutControlGroup7.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup7.GroupBordersVisible = False
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup8, Me.grpApproval, Me.LayoutControlGroup9, Me.Attachments, Me.LayoutControlGroup11, Me.LayoutControlGroup12, Me.lgPayment})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(1034, 477)
        Me.LayoutControlGroup7.Text = "LayoutControlGroup7"
        Me.LayoutControlGroup7.TextVisible = False
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.CustomizationFormText = "Ordering Information"
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDateOrdered, Me.lblConfirmation, Me.EmptySpaceItem6, Me.lblInvoiceNo, Me.lblDateCompleted, Me.lblDatePromised, Me.EmptySpaceItem2})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 213)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(530, 115)
        Me.LayoutControlGroup8.Text = "Ordering Information"
        '
        'lblDateOrdered
        '
        Me.lblDateOrdered.Control = Me.dateOrdered
        Me.lblDateOrdered.CustomizationFormText = "Date Ordered"
        Me.lblDateOrdered.Location = New System.Drawing.Point(0, 0)
        Me.lblDateOrdered.Name = "lblDateOrdered"
        Me.lblDateOrdered.Size = New System.Drawing.Size(229, 24)
        Me.lblDateOrdered.Text = "Date Ordered"
        Me.lblDateOrdered.TextSize = New System.Drawing.Size(109, 13)
        '
        'lblConfirmation
        '
        Me.lblConfirmation.Control = Me.txtConfirmation
        Me.lblConfirmation.CustomizationFormText = "Confimation No"
        Me.lblConfirmation.Location = New System.Drawing.Point(0, 24)
        Me.lblConfirmation.Name = "lblConfirmation"
        Me.lblConfirmation.Size = New System.Drawing.Size(229, 24)
        Me.lblConfirmation.Text = "Confirmation No"
        Me.lblConfirmation.TextSize = New System.Drawing.Size(109, 13)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(229, 24)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(235, 24)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.Control = Me.txtInvoiceNo
        Me.lblInvoiceNo.CustomizationFormText = "Invoice Number"
        Me.lblInvoiceNo.Location = New System.Drawing.Point(0, 48)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Size = New System.Drawing.Size(229, 24)
        Me.lblInvoiceNo.Text = "Invoice Number"
        Me.lblInvoiceNo.TextSize = New System.Drawing.Size(109, 13)
        '
        'lblDateCompleted
        '
        Me.lblDateCompleted.Control = Me.dateCompleted
        Me.lblDateCompleted.CustomizationFormText = "Date Completed"
        Me.lblDateCompleted.Location = New System.Drawing.Point(229, 48)
        Me.lblDateCompleted.Name = "lblDateCompleted"
        Me.lblDateCompleted.Size = New System.Drawing.Size(235, 24)
        Me.lblDateCompleted.Text = "Date Completed"
        Me.lblDateCompleted.TextSize = New System.Drawing.Size(109, 13)
        '
        'lblDatePromised
        '
        Me.lblDatePromised.Control = Me.datePromised
        Me.lblDatePromised.CustomizationFormText = "Date Promised"
        Me.lblDatePromised.Location = New System.Drawing.Point(229, 0)
        Me.lblDatePromised.Name = "lblDatePromised"
        Me.lblDatePromised.Size = New System.Drawing.Size(235, 24)
        Me.lblDatePromised.Text = "Date Promised"
        Me.lblDatePromised.TextSize = New System.Drawing.Size(109, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(464, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(42, 72)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'grpApproval
        '
        Me.grpApproval.CustomizationFormText = "Approval"
        Me.grpApproval.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblApproval1, Me.LayoutControlItem6, Me.lblApproval2, Me.LayoutControlItem13, Me.lblApproval3, Me.LayoutControlItem27, Me.LayoutControlItem43, Me.EmptySpaceItem7})
        Me.grpApproval.Location = New System.Drawing.Point(530, 67)
        Me.grpApproval.Name = "grpApproval"
        Me.grpApproval.Size = New System.Drawing.Size(484, 138)
        Me.grpApproval.Text = "Approval"
        '
        'lblApproval1
        '
        Me.lblApproval1.Control = Me.txtApproval1
        Me.lblApproval1.CustomizationFormText = "Approval 1"
        Me.lblApproval1.Location = New System.Drawing.Point(0, 0)
        Me.lblApproval1.Name = "lblApproval1"
        Me.lblApproval1.Size = New System.Drawing.Size(302, 26)
        Me.lblApproval1.Text = "Approval 1"
        Me.lblApproval1.TextSize = New System.Drawing.Size(109, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnApproval1
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(302, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(98, 26)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'lblApproval2
        '
        Me.lblApproval2.Control = Me.txtApproval2
        Me.lblApproval2.CustomizationFormText = "Approval 2"
        Me.lblApproval2.Location = New System.Drawing.Point(0, 26)
        Me.lblApproval2.Name = "lblApproval2"
        Me.lblApproval2.Size = New System.Drawing.Size(302, 26)
        Me.lblApproval2.Text = "Approval 2"
        Me.lblApproval2.TextSize = New System.Drawing.Size(109, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnApproval2
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(302, 26)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(98, 26)
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'lblApproval3
        '
        Me.lblApproval3.Control = Me.txtApproval3
        Me.lblApproval3.CustomizationFormText = "Approval 3"
        Me.lblApproval3.Location = New System.Drawing.Point(0, 52)
        Me.lblApproval3.Name = "lblApproval3"
        Me.lblApproval3.Size = New System.Drawing.Size(302, 24)
        Me.lblApproval3.Text = "Approval 3"
        Me.lblApproval3.TextSize = New System.Drawing.Size(109, 13)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.btnApproval3
        Me.LayoutControlItem27.CustomizationFormText = "LayoutControlItem27"
        Me.LayoutControlItem27.Location = New System.Drawing.Point(302, 52)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(98, 43)
        Me.LayoutControlItem27.Text = "LayoutControlItem27"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextToControlDistance = 0
        Me.LayoutControlItem27.TextVisible = False
        '
        'LayoutControlItem43
        '
        Me.LayoutControlItem43.Control = Me.CheckEdit3
        Me.LayoutControlItem43.CustomizationFormText = "LayoutControlItem43"
        Me.LayoutControlItem43.Location = New System.Drawing.Point(0, 76)
        Me.LayoutControlItem43.Name = "LayoutControlItem43"
        Me.LayoutControlItem43.Size = New System.Drawing.Size(302, 19)
        Me.LayoutControlItem43.Text = "LayoutControlItem43"
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem43.TextToControlDistance = 0
        Me.LayoutControlItem43.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(400, 0)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(60, 95)
        Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.CustomizationFormText = "Document Type"
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem39, Me.LayoutControlItem41, Me.lblDocType, Me.EmptySpaceItem4})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup9.Name = "LayoutControlGroup9"
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(530, 213)
        Me.LayoutControlGroup9.Text = "Document Type"
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.ckIsBlacket
        Me.LayoutControlItem39.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem39.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem39.Name = "LayoutControlItem39"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(428, 19)
        Me.LayoutControlItem39.Text = "LayoutControlItem39"
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem39.TextToControlDistance = 0
        Me.LayoutControlItem39.TextVisible = False
        '
        'LayoutControlItem41
        '
        Me.LayoutControlItem41.Control = Me.ckIsTaxable
        Me.LayoutControlItem41.CustomizationFormText = "LayoutControlItem41"
        Me.LayoutControlItem41.Location = New System.Drawing.Point(0, 19)
        Me.LayoutControlItem41.Name = "LayoutControlItem41"
        Me.LayoutControlItem41.Size = New System.Drawing.Size(428, 19)
        Me.LayoutControlItem41.Text = "LayoutControlItem41"
        Me.LayoutControlItem41.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem41.TextToControlDistance = 0
        Me.LayoutControlItem41.TextVisible = False
        '
        'lblDocType
        '
        Me.lblDocType.Control = Me.radioDocType
        Me.lblDocType.CustomizationFormText = "Document Type"
        Me.lblDocType.Location = New System.Drawing.Point(0, 38)
        Me.lblDocType.Name = "lblDocType"
        Me.lblDocType.Size = New System.Drawing.Size(428, 132)
        Me.lblDocType.Text = "Document Type"
        Me.lblDocType.TextSize = New System.Drawing.Size(109, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(428, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(78, 170)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'Attachments
        '
        Me.Attachments.CustomizationFormText = "Attachments"
        Me.Attachments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem8, Me.LayoutControlItem12, Me.LayoutControlItem14, Me.LayoutControlItem16, Me.EmptySpaceItem11})
        Me.Attachments.Location = New System.Drawing.Point(530, 205)
        Me.Attachments.Name = "Attachments"
        Me.Attachments.Size = New System.Drawing.Size(484, 252)
        Me.Attachments.Text = "Attachments"
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.GridControl1
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(460, 183)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.dataAttachments
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 183)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(219, 26)
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnOpenLink
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(393, 183)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(67, 26)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnEditLink
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(303, 183)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(90, 26)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.CustomizationFormText = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(219, 183)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(84, 26)
        Me.EmptySpaceItem11.Text = "EmptySpaceItem11"
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup11
        '
        Me.LayoutControlGroup11.CustomizationFormText = "Purchase Document Status"
        Me.LayoutControlGroup11.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.EmptySpaceItem9, Me.EmptySpaceItem12})
        Me.LayoutControlGroup11.Location = New System.Drawing.Point(530, 0)
        Me.LayoutControlGroup11.Name = "LayoutControlGroup11"
        Me.LayoutControlGroup11.Size = New System.Drawing.Size(484, 67)
        Me.LayoutControlGroup11.Text = "Purchase Document Status"
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.cboStatus
        Me.LayoutControlItem7.CustomizationFormText = "Purchase Order Status"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(91, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(279, 24)
        Me.LayoutControlItem7.Text = "Purchase Order Status"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(109, 13)
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.CustomizationFormText = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(370, 0)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(90, 24)
        Me.EmptySpaceItem9.Text = "EmptySpaceItem9"
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem12
        '
        Me.EmptySpaceItem12.AllowHotTrack = False
        Me.EmptySpaceItem12.CustomizationFormText = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(91, 24)
        Me.EmptySpaceItem12.Text = "EmptySpaceItem12"
        Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup12
        '
        Me.LayoutControlGroup12.CustomizationFormText = "E-Mail Options"
        Me.LayoutControlGroup12.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem49, Me.EmptySpaceItem8})
        Me.LayoutControlGroup12.Location = New System.Drawing.Point(0, 395)
        Me.LayoutControlGroup12.Name = "LayoutControlGroup12"
        Me.LayoutControlGroup12.Size = New System.Drawing.Size(530, 62)
        Me.LayoutControlGroup12.Text = "E-Mail Options (New Document Notification)"
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.Control = Me.ckEmailSent
        Me.LayoutControlItem49.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem49.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem49.Name = "LayoutControlItem49"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(354, 19)
        Me.LayoutControlItem49.Text = "LayoutControlItem49"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem49.TextToControlDistance = 0
        Me.LayoutControlItem49.TextVisible = False
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(354, 0)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(152, 19)
        Me.EmptySpaceItem8.Text = "EmptySpaceItem8"
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'lgPayment
        '
        Me.lgPayment.CustomizationFormText = "Payment"
        Me.lgPayment.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDatePaid, Me.lblPaymentMethod})
        Me.lgPayment.Location = New System.Drawing.Point(0, 328)
        Me.lgPayment.Name = "lgPayment"
        Me.lgPayment.Size = New System.Drawing.Size(530, 67)
        Me.lgPayment.Text = "Payment"
        '
        'lblDatePaid
        '
        Me.lblDatePaid.Control = Me.datePaid
        Me.lblDatePaid.CustomizationFormText = "Date Paid"
        Me.lblDatePaid.Location = New System.Drawing.Point(0, 0)
        Me.lblDatePaid.Name = "lblDatePaid"
        Me.lblDatePaid.Size = New System.Drawing.Size(232, 24)
        Me.lblDatePaid.Text = "Date Paid"
        Me.lblDatePaid.TextSize = New System.Drawing.Size(109, 13)
        '
        'lblPaymentMethod
        '
        Me.lblPaymentMethod.Control = Me.txtPaymentMethod
        Me.lblPaymentMethod.CustomizationFormText = "Payment Method"
        Me.lblPaymentMethod.Location = New System.Drawing.Point(232, 0)
        Me.lblPaymentMethod.Name = "lblPaymentMethod"
        Me.lblPaymentMethod.Size = New System.Drawing.Size(274, 24)
        Me.lblPaymentMethod.Text = "Payment Method"
        Me.lblPaymentMethod.TextSize = New System.Drawing.Size(109, 13)
        '
        'taAttachments
        '
        Me.taAttachments.ClearBeforeFill = True
        '
        'taPOItems
        '
        Me.taPOItems.ClearBeforeFill = True
        '
        'taPurchase
        '
        Me.taPurchase.ClearBeforeFill = True
        '
        'TabControl
        '
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(219, 145)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabLookup
        Me.TabControl.Size = New System.Drawing.Size(1040, 505)
        Me.TabControl.TabIndex = 5
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabStatus})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.SplitContainerControl1)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(1034, 477)
        Me.tabLookup.Text = "Lookup"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnBarcode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.txtBarcodeFind)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckShowGrouping)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckFilterRow)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gridLookup)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1034, 477)
        Me.SplitContainerControl1.SplitterPosition = 26
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'btnBarcode
        '
        Me.btnBarcode.ImageIndex = 13
        Me.btnBarcode.ImageList = Me.SmallImages
        Me.btnBarcode.Location = New System.Drawing.Point(5, 3)
        Me.btnBarcode.Name = "btnBarcode"
        Me.btnBarcode.Size = New System.Drawing.Size(69, 20)
        Me.btnBarcode.TabIndex = 17
        Me.btnBarcode.Text = "Lookup"
        '
        'txtBarcodeFind
        '
        Me.txtBarcodeFind.Location = New System.Drawing.Point(80, 3)
        Me.txtBarcodeFind.MenuManager = Me.RibbonControl1
        Me.txtBarcodeFind.Name = "txtBarcodeFind"
        Me.txtBarcodeFind.Size = New System.Drawing.Size(142, 20)
        Me.txtBarcodeFind.TabIndex = 16
        '
        'ckShowGrouping
        '
        Me.ckShowGrouping.EditValue = True
        Me.ckShowGrouping.Location = New System.Drawing.Point(414, 4)
        Me.ckShowGrouping.MenuManager = Me.RibbonControl1
        Me.ckShowGrouping.Name = "ckShowGrouping"
        Me.ckShowGrouping.Properties.Caption = "Show Grouping"
        Me.ckShowGrouping.Size = New System.Drawing.Size(107, 15)
        Me.ckShowGrouping.TabIndex = 15
        '
        'ckFilterRow
        '
        Me.ckFilterRow.EditValue = True
        Me.ckFilterRow.Location = New System.Drawing.Point(251, 4)
        Me.ckFilterRow.MenuManager = Me.RibbonControl1
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(112, 15)
        Me.ckFilterRow.TabIndex = 14
        '
        'gridLookup
        '
        Me.gridLookup.DataSource = Me.bsPurchase
        Me.gridLookup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridLookup.Location = New System.Drawing.Point(0, 0)
        Me.gridLookup.MainView = Me.GridView2
        Me.gridLookup.MenuManager = Me.RibbonControl1
        Me.gridLookup.Name = "gridLookup"
        Me.gridLookup.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1, Me.RepositoryItemImageComboBoxPriority, Me.mployLookUpEdit})
        Me.gridLookup.Size = New System.Drawing.Size(1034, 445)
        Me.gridLookup.TabIndex = 1
        Me.gridLookup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colPONum, Me.colDate1, Me.colDocType, Me.colSupplier, Me.colPriority, Me.colDateRequired, Me.colDatePromised, Me.colStatus, Me.colCostFreight, Me.colDateOrdered, Me.colCostCenter, Me.colCategory, Me.colRequesterID, Me.colUsedOn, Me.colApproved, Me.colCarrier, Me.colNotes, Me.colCostTaxes, Me.colCostOther, Me.colIsBlanket, Me.colTaxable, Me.colVendorID, Me.colBuyer, Me.colApproval1, Me.colApproval2, Me.colApproval3, Me.colProject, Me.colCostTotal, Me.colTemp, Me.colShipTo, Me.colComments, Me.colContact, Me.colClientCnt, Me.colTaskUID, Me.colUseEmail, Me.colSentEmail, Me.colMailTo, Me.colDepartment, Me.colClassification, Me.colPOPrinted, Me.colReqPrinted, Me.colBlanketCnt, Me.colLastChange, Me.colPromised, Me.colConfirmation, Me.colInvoiceNo, Me.colDateCompleted, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colEmployCnt, Me.colReqNotes, Me.colDocNotes, Me.colVendorReference, Me.colTerms, Me.colFOB, Me.colDatePaid, Me.colPaymentMethod, Me.colRecorded, Me.colAssetID, Me.colAssetName, Me.colTaskRef})
        StyleFormatCondition2.Column = Me.colStatus
        StyleFormatCondition2.Condition = DevExpress.XtraGrid.FormatConditionEnum.Equal
        StyleFormatCondition2.Value1 = CType(0, Short)
        Me.GridView2.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition2})
        Me.GridView2.GridControl = Me.gridLookup
        Me.GridView2.Images = Me.gridImages
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        Me.colUniqueID.OptionsColumn.AllowEdit = False
        '
        'colPONum
        '
        Me.colPONum.FieldName = "PONum"
        Me.colPONum.Name = "colPONum"
        Me.colPONum.OptionsColumn.AllowEdit = False
        Me.colPONum.Visible = True
        Me.colPONum.VisibleIndex = 2
        Me.colPONum.Width = 150
    End Sub
End Class
