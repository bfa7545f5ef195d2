<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOSetup))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.tabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabGeneral = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPOTerms = New DevExpress.XtraEditors.SimpleButton()
        Me.ckPrintUnits = New DevExpress.XtraEditors.CheckEdit()
        Me.bsPOSetup = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalroZaDataSet = New ZalroZaDataSet()
        Me.ckWarnPrintDuplicates = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPrintAcctInfo = New DevExpress.XtraEditors.CheckEdit()
        Me.spinDecimalPlaces = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ckUseTaxes = New DevExpress.XtraEditors.CheckEdit()
        Me.txtTaxRate = New DevExpress.XtraEditors.TextEdit()
        Me.lblTaxRate = New DevExpress.XtraEditors.LabelControl()
        Me.ckUseNoPrefix = New DevExpress.XtraEditors.CheckEdit()
        Me.txtNextPO = New DevExpress.XtraEditors.TextEdit()
        Me.lblNextNumber = New DevExpress.XtraEditors.LabelControl()
        Me.tabComments = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.memoPOComments = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.memoReqComments = New DevExpress.XtraEditors.MemoEdit()
        Me.tabShipAddress = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.memoShipTo = New DevExpress.XtraEditors.MemoEdit()
        Me.tabISO = New DevExpress.XtraTab.XtraTabPage()
        Me.ckUseISO = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.txtISOPOs = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.txtISOReqs = New DevExpress.XtraEditors.TextEdit()
        Me.tabCustomPO = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPreviewPO = New DevExpress.XtraEditors.SimpleButton()
        Me.ckPOUseColor = New DevExpress.XtraEditors.CheckEdit()
        Me.clPOBorderItems = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPOBorderInfoLines = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPOBorderVendor = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPOLine3 = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPOLine2 = New DevExpress.XtraEditors.CheckEdit()
        Me.ckPOLine1 = New DevExpress.XtraEditors.CheckEdit()
        Me.cboOrientation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboDocumentStyle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.colorPO = New DevExpress.XtraEditors.ColorEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.tabCistomReqs = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.btnPreviewRFQ = New DevExpress.XtraEditors.SimpleButton()
        Me.ckQuoteUseColor = New DevExpress.XtraEditors.CheckEdit()
        Me.colorQuotes = New DevExpress.XtraEditors.ColorEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.btnPreviewReq = New DevExpress.XtraEditors.SimpleButton()
        Me.ckReqPrintBorders = New DevExpress.XtraEditors.CheckEdit()
        Me.ckReqUserFields = New DevExpress.XtraEditors.CheckEdit()
        Me.ckReqUseColor = New DevExpress.XtraEditors.CheckEdit()
        Me.colorReqs = New DevExpress.XtraEditors.ColorEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.tabApproval = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.txtApprovalEMail = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.txtApprovalLine = New DevExpress.XtraEditors.TextEdit()
        Me.ckApproval = New DevExpress.XtraEditors.CheckEdit()
        Me.tabUserFields = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.txtUser4 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUser1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.taPOSetup = New ElleRia.ZalroZaDataSetTableAdapters.POSetupTableAdapter()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.ckPrintUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPOSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckWarnPrintDuplicates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPrintAcctInfo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinDecimalPlaces.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckUseTaxes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaxRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckUseNoPrefix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNextPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabComments.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.memoPOComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.memoReqComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabShipAddress.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.memoShipTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabISO.SuspendLayout()
        CType(Me.ckUseISO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtISOPOs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtISOReqs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCustomPO.SuspendLayout()
        CType(Me.ckPOUseColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.clPOBorderItems.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPOBorderInfoLines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPOBorderVendor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPOLine3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPOLine2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPOLine1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboOrientation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDocumentStyle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colorPO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCistomReqs.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.ckQuoteUseColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colorQuotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.ckReqPrintBorders.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckReqUserFields.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckReqUseColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colorReqs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabApproval.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.txtApprovalEMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtApprovalLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckApproval.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabUserFields.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ImageIndex = 2
        Me.Label2.ImageList = Me.LargeImages
        Me.Label2.Location = New System.Drawing.Point(15, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(292, 29)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "      Purchasing Settings"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Properties32h.png")
        Me.LargeImages.Images.SetKeyName(3, "edit32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(431, 353)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImageIndex = 1
        Me.btnOK.ImageList = Me.LargeImages
        Me.btnOK.Location = New System.Drawing.Point(59, 353)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 38)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        '
        'tabControl
        '
        Me.tabControl.Location = New System.Drawing.Point(19, 53)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedTabPage = Me.tabGeneral
        Me.tabControl.Size = New System.Drawing.Size(558, 281)
        Me.tabControl.TabIndex = 7
        Me.tabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGeneral, Me.tabComments, Me.tabShipAddress, Me.tabISO, Me.tabCustomPO, Me.tabCistomReqs, Me.tabApproval, Me.tabUserFields})
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.btnPOTerms)
        Me.tabGeneral.Controls.Add(Me.ckPrintUnits)
        Me.tabGeneral.Controls.Add(Me.ckWarnPrintDuplicates)
        Me.tabGeneral.Controls.Add(Me.ckPrintAcctInfo)
        Me.tabGeneral.Controls.Add(Me.spinDecimalPlaces)
        Me.tabGeneral.Controls.Add(Me.LabelControl1)
        Me.tabGeneral.Controls.Add(Me.ckUseTaxes)
        Me.tabGeneral.Controls.Add(Me.txtTaxRate)
        Me.tabGeneral.Controls.Add(Me.lblTaxRate)
        Me.tabGeneral.Controls.Add(Me.ckUseNoPrefix)
        Me.tabGeneral.Controls.Add(Me.txtNextPO)
        Me.tabGeneral.Controls.Add(Me.lblNextNumber)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(552, 253)
        Me.tabGeneral.Text = "General"
        '
        'btnPOTerms
        '
        Me.btnPOTerms.ImageIndex = 3
        Me.btnPOTerms.ImageList = Me.LargeImages
        Me.btnPOTerms.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPOTerms.Location = New System.Drawing.Point(357, 124)
        Me.btnPOTerms.Name = "btnPOTerms"
        Me.btnPOTerms.Size = New System.Drawing.Size(142, 66)
        Me.btnPOTerms.TabIndex = 12
        Me.btnPOTerms.Text = "PO Terms and Conditions"
        '
        'ckPrintUnits
        '
        Me.ckPrintUnits.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "PrintUnits", True))
        Me.ckPrintUnits.Location = New System.Drawing.Point(20, 149)
        Me.ckPrintUnits.Name = "ckPrintUnits"
        Me.ckPrintUnits.Properties.Caption = "Print Unit Type Information on Documents"
        Me.ckPrintUnits.Size = New System.Drawing.Size(294, 15)
        Me.ckPrintUnits.TabIndex = 10
        '
        'bsPOSetup
        '
        Me.bsPOSetup.DataMember = "POSetup"
        Me.bsPOSetup.DataSource = Me.ZalroZaDataSet
        '
        'ZalroZaDataSet
        '
        Me.ZalroZaDataSet.DataSetName = "ZalroZaDataSet"
        Me.ZalroZaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ckWarnPrintDuplicates
        '
        Me.ckWarnPrintDuplicates.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "WarnPrintDuplicates", True))
        Me.ckWarnPrintDuplicates.Location = New System.Drawing.Point(20, 182)
        Me.ckWarnPrintDuplicates.Name = "ckWarnPrintDuplicates"
        Me.ckWarnPrintDuplicates.Properties.Caption = "Warn when printing duplicate documents"
        Me.ckWarnPrintDuplicates.Size = New System.Drawing.Size(294, 15)
        Me.ckWarnPrintDuplicates.TabIndex = 9
        '
        'ckPrintAcctInfo
        '
        Me.ckPrintAcctInfo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "PrintAcctInfo", True))
        Me.ckPrintAcctInfo.Location = New System.Drawing.Point(20, 116)
        Me.ckPrintAcctInfo.Name = "ckPrintAcctInfo"
        Me.ckPrintAcctInfo.Properties.Caption = "Print Account Information on Documents"
        Me.ckPrintAcctInfo.Size = New System.Drawing.Size(294, 15)
        Me.ckPrintAcctInfo.TabIndex = 8
        '
        'spinDecimalPlaces
        '
        Me.spinDecimalPlaces.EditValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.spinDecimalPlaces.Location = New System.Drawing.Point(245, 78)
        Me.spinDecimalPlaces.Name = "spinDecimalPlaces"
        Me.spinDecimalPlaces.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinDecimalPlaces.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.spinDecimalPlaces.Properties.MinValue = New Decimal(New Integer() {2, 0, 0, 0})
        Me.spinDecimalPlaces.Size = New System.Drawing.Size(69, 20)
        Me.spinDecimalPlaces.TabIndex = 7
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(22, 81)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(208, 13)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "Decimal Places to show for Purchase Items:"
        '
        'ckUseTaxes
        '
        Me.ckUseTaxes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "UseTaxes", True))
        Me.ckUseTaxes.Location = New System.Drawing.Point(357, 48)
        Me.ckUseTaxes.Name = "ckUseTaxes"
        Me.ckUseTaxes.Properties.Caption = "Use Taxes"
        Me.ckUseTaxes.Size = New System.Drawing.Size(111, 15)
        Me.ckUseTaxes.TabIndex = 5
        '
        'txtTaxRate
        '
        Me.txtTaxRate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "TaxRate", True))
        Me.txtTaxRate.Location = New System.Drawing.Point(245, 48)
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New System.Drawing.Size(94, 20)
        Me.txtTaxRate.TabIndex = 4
        '
        'lblTaxRate
        '
        Me.lblTaxRate.Location = New System.Drawing.Point(22, 51)
        Me.lblTaxRate.Name = "lblTaxRate"
        Me.lblTaxRate.Size = New System.Drawing.Size(48, 13)
        Me.lblTaxRate.TabIndex = 3
        Me.lblTaxRate.Text = "Tax Rate:"
        '
        'ckUseNoPrefix
        '
        Me.ckUseNoPrefix.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "UsePOPrefix", True))
        Me.ckUseNoPrefix.Location = New System.Drawing.Point(357, 19)
        Me.ckUseNoPrefix.Name = "ckUseNoPrefix"
        Me.ckUseNoPrefix.Properties.Caption = "Use Auto Prefix"
        Me.ckUseNoPrefix.Size = New System.Drawing.Size(111, 15)
        Me.ckUseNoPrefix.TabIndex = 2
        '
        'txtNextPO
        '
        Me.txtNextPO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "NextPO", True))
        Me.txtNextPO.Location = New System.Drawing.Point(245, 18)
        Me.txtNextPO.Name = "txtNextPO"
        Me.txtNextPO.Size = New System.Drawing.Size(94, 20)
        Me.txtNextPO.TabIndex = 1
        '
        'lblNextNumber
        '
        Me.lblNextNumber.Location = New System.Drawing.Point(22, 21)
        Me.lblNextNumber.Name = "lblNextNumber"
        Me.lblNextNumber.Size = New System.Drawing.Size(143, 13)
        Me.lblNextNumber.TabIndex = 0
        Me.lblNextNumber.Text = "Next Document (PO) Number:"
        '
        'tabComments
        '
        Me.tabComments.Controls.Add(Me.GroupControl2)
        Me.tabComments.Controls.Add(Me.GroupControl1)
        Me.tabComments.Name = "tabComments"
        Me.tabComments.Size = New System.Drawing.Size(552, 253)
        Me.tabComments.Text = "Comments"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.memoPOComments)
        Me.GroupControl2.Location = New System.Drawing.Point(47, 128)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(447, 119)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Purchase Order Comments"
        '
        'memoPOComments
        '
        Me.memoPOComments.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "POComments", True))
        Me.memoPOComments.Location = New System.Drawing.Point(17, 35)
        Me.memoPOComments.Name = "memoPOComments"
        Me.memoPOComments.Size = New System.Drawing.Size(413, 67)
        Me.memoPOComments.TabIndex = 1
        Me.memoPOComments.UseOptimizedRendering = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.memoReqComments)
        Me.GroupControl1.Location = New System.Drawing.Point(47, 10)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(447, 112)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Requisition Comments"
        '
        'memoReqComments
        '
        Me.memoReqComments.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "ReqComments", True))
        Me.memoReqComments.Location = New System.Drawing.Point(15, 35)
        Me.memoReqComments.Name = "memoReqComments"
        Me.memoReqComments.Size = New System.Drawing.Size(415, 67)
        Me.memoReqComments.TabIndex = 0
        Me.memoReqComments.UseOptimizedRendering = True
        '
        'tabShipAddress
        '
        Me.tabShipAddress.Controls.Add(Me.GroupControl3)
        Me.tabShipAddress.Name = "tabShipAddress"
        Me.tabShipAddress.Size = New System.Drawing.Size(552, 253)
        Me.tabShipAddress.Text = "Ship To"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.memoShipTo)
        Me.GroupControl3.Location = New System.Drawing.Point(132, 35)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(285, 187)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Default Shipping Address"
        '
        'memoShipTo
        '
        Me.memoShipTo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "ShipTo", True))
        Me.memoShipTo.Location = New System.Drawing.Point(15, 35)
        Me.memoShipTo.Name = "memoShipTo"
        Me.memoShipTo.Size = New System.Drawing.Size(250, 131)
        Me.memoShipTo.TabIndex = 0
        Me.memoShipTo.UseOptimizedRendering = True
        '
        'tabISO
        '
        Me.tabISO.Controls.Add(Me.ckUseISO)
        Me.tabISO.Controls.Add(Me.GroupControl5)
        Me.tabISO.Controls.Add(Me.GroupControl4)
        Me.tabISO.Name = "tabISO"
        Me.tabISO.Size = New System.Drawing.Size(552, 253)
        Me.tabISO.Text = "ISO"
        '
        'ckUseISO
        '
        Me.ckUseISO.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "UseISO", True))
        Me.ckUseISO.Location = New System.Drawing.Point(152, 206)
        Me.ckUseISO.Name = "ckUseISO"
        Me.ckUseISO.Properties.Caption = "Include ISO Control Numbers on documents"
        Me.ckUseISO.Size = New System.Drawing.Size(249, 15)
        Me.ckUseISO.TabIndex = 2
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.txtISOPOs)
        Me.GroupControl5.Location = New System.Drawing.Point(86, 113)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(369, 76)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Purchase Order Control Number"
        '
        'txtISOPOs
        '
        Me.txtISOPOs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "ISOPOs", True))
        Me.txtISOPOs.Location = New System.Drawing.Point(102, 37)
        Me.txtISOPOs.Name = "txtISOPOs"
        Me.txtISOPOs.Size = New System.Drawing.Size(165, 20)
        Me.txtISOPOs.TabIndex = 1
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.txtISOReqs)
        Me.GroupControl4.Location = New System.Drawing.Point(86, 21)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(369, 76)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Purchase Requisition Control Number"
        '
        'txtISOReqs
        '
        Me.txtISOReqs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "ISOReqs", True))
        Me.txtISOReqs.Location = New System.Drawing.Point(102, 36)
        Me.txtISOReqs.Name = "txtISOReqs"
        Me.txtISOReqs.Size = New System.Drawing.Size(165, 20)
        Me.txtISOReqs.TabIndex = 0
        '
        'tabCustomPO
        '
        Me.tabCustomPO.Controls.Add(Me.btnPreviewPO)
        Me.tabCustomPO.Controls.Add(Me.ckPOUseColor)
        Me.tabCustomPO.Controls.Add(Me.clPOBorderItems)
        Me.tabCustomPO.Controls.Add(Me.ckPOBorderInfoLines)
        Me.tabCustomPO.Controls.Add(Me.ckPOBorderVendor)
        Me.tabCustomPO.Controls.Add(Me.ckPOLine3)
        Me.tabCustomPO.Controls.Add(Me.ckPOLine2)
        Me.tabCustomPO.Controls.Add(Me.ckPOLine1)
        Me.tabCustomPO.Controls.Add(Me.cboOrientation)
        Me.tabCustomPO.Controls.Add(Me.LabelControl4)
        Me.tabCustomPO.Controls.Add(Me.cboDocumentStyle)
        Me.tabCustomPO.Controls.Add(Me.LabelControl3)
        Me.tabCustomPO.Controls.Add(Me.colorPO)
        Me.tabCustomPO.Controls.Add(Me.LabelControl2)
        Me.tabCustomPO.Name = "tabCustomPO"
        Me.tabCustomPO.Size = New System.Drawing.Size(552, 253)
        Me.tabCustomPO.Text = "Custom PO"
        '
        'btnPreviewPO
        '
        Me.btnPreviewPO.Location = New System.Drawing.Point(405, 212)
        Me.btnPreviewPO.Name = "btnPreviewPO"
        Me.btnPreviewPO.Size = New System.Drawing.Size(106, 18)
        Me.btnPreviewPO.TabIndex = 24
        Me.btnPreviewPO.Text = "Preview"
        '
        'ckPOUseColor
        '
        Me.ckPOUseColor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "POUseColor", True))
        Me.ckPOUseColor.Location = New System.Drawing.Point(334, 72)
        Me.ckPOUseColor.Name = "ckPOUseColor"
        Me.ckPOUseColor.Properties.Caption = "Use Color"
        Me.ckPOUseColor.Size = New System.Drawing.Size(110, 15)
        Me.ckPOUseColor.TabIndex = 23
        '
        'clPOBorderItems
        '
        Me.clPOBorderItems.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "POBorderItems", True))
        Me.clPOBorderItems.Location = New System.Drawing.Point(63, 216)
        Me.clPOBorderItems.Name = "clPOBorderItems"
        Me.clPOBorderItems.Properties.Caption = "Print Borders Around Purchase Items"
        Me.clPOBorderItems.Size = New System.Drawing.Size(414, 15)
        Me.clPOBorderItems.TabIndex = 22
        '
        'ckPOBorderInfoLines
        '
        Me.ckPOBorderInfoLines.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "POBorderInfoLines", True))
        Me.ckPOBorderInfoLines.Location = New System.Drawing.Point(63, 192)
        Me.ckPOBorderInfoLines.Name = "ckPOBorderInfoLines"
        Me.ckPOBorderInfoLines.Properties.Caption = "Print Borders Around Info Line Items"
        Me.ckPOBorderInfoLines.Size = New System.Drawing.Size(414, 15)
        Me.ckPOBorderInfoLines.TabIndex = 21
        '
        'ckPOBorderVendor
        '
        Me.ckPOBorderVendor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "POBorderVendor", True))
        Me.ckPOBorderVendor.Location = New System.Drawing.Point(63, 168)
        Me.ckPOBorderVendor.Name = "ckPOBorderVendor"
        Me.ckPOBorderVendor.Properties.Caption = "Print Borders Around Vendor and Ship To Information"
        Me.ckPOBorderVendor.Size = New System.Drawing.Size(414, 15)
        Me.ckPOBorderVendor.TabIndex = 20
        '
        'ckPOLine3
        '
        Me.ckPOLine3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "POPrintLine3", True))
        Me.ckPOLine3.Location = New System.Drawing.Point(63, 144)
        Me.ckPOLine3.Name = "ckPOLine3"
        Me.ckPOLine3.Properties.Caption = "Include Info Line: User Defined Fields"
        Me.ckPOLine3.Size = New System.Drawing.Size(414, 15)
        Me.ckPOLine3.TabIndex = 19
        '
        'ckPOLine2
        '
        Me.ckPOLine2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "POPrintLine2", True))
        Me.ckPOLine2.Location = New System.Drawing.Point(63, 120)
        Me.ckPOLine2.Name = "ckPOLine2"
        Me.ckPOLine2.Properties.Caption = "Include Info Line: Requester, Project, Classification, Cost Center"
        Me.ckPOLine2.Size = New System.Drawing.Size(414, 15)
        Me.ckPOLine2.TabIndex = 18
        '
        'ckPOLine1
        '
        Me.ckPOLine1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "POPrintLine1", True))
        Me.ckPOLine1.Location = New System.Drawing.Point(63, 96)
        Me.ckPOLine1.Name = "ckPOLine1"
        Me.ckPOLine1.Properties.Caption = "Include Info Line: Buyer, FOB, Terms, Ship By"
        Me.ckPOLine1.Size = New System.Drawing.Size(414, 15)
        Me.ckPOLine1.TabIndex = 17
        '
        'cboOrientation
        '
        Me.cboOrientation.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsPOSetup, "POOrientation", True))
        Me.cboOrientation.EditValue = "Portrait"
        Me.cboOrientation.Location = New System.Drawing.Point(213, 44)
        Me.cboOrientation.Name = "cboOrientation"
        Me.cboOrientation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOrientation.Properties.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.cboOrientation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboOrientation.Size = New System.Drawing.Size(99, 20)
        Me.cboOrientation.TabIndex = 16
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(63, 47)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(121, 13)
        Me.LabelControl4.TabIndex = 15
        Me.LabelControl4.Text = "Default Print Orientation:"
        '
        'cboDocumentStyle
        '
        Me.cboDocumentStyle.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsPOSetup, "PODocStyle", True))
        Me.cboDocumentStyle.EditValue = "Header Style 1 (PO Number, Date Ordered)"
        Me.cboDocumentStyle.Location = New System.Drawing.Point(213, 21)
        Me.cboDocumentStyle.Name = "cboDocumentStyle"
        Me.cboDocumentStyle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDocumentStyle.Properties.Items.AddRange(New Object() {"Header Style 1 (PO Number, Date Ordered)", "Header Style 2 (Number, Ordered, Confirmation, Promised)"})
        Me.cboDocumentStyle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboDocumentStyle.Size = New System.Drawing.Size(264, 20)
        Me.cboDocumentStyle.TabIndex = 14
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(63, 24)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl3.TabIndex = 13
        Me.LabelControl3.Text = "Document Style:"
        '
        'colorPO
        '
        Me.colorPO.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPOSetup, "POBackColor", True))
        Me.colorPO.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.colorPO.Location = New System.Drawing.Point(213, 70)
        Me.colorPO.Name = "colorPO"
        Me.colorPO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colorPO.Properties.ColorText = DevExpress.XtraEditors.Controls.ColorText.[Default]
        Me.colorPO.Size = New System.Drawing.Size(99, 20)
        Me.colorPO.TabIndex = 12
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(63, 73)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(129, 13)
        Me.LabelControl2.TabIndex = 11
        Me.LabelControl2.Text = "Tables - Background Color:"
        '
        'tabCistomReqs
        '
        Me.tabCistomReqs.Controls.Add(Me.GroupControl9)
        Me.tabCistomReqs.Controls.Add(Me.GroupControl8)
        Me.tabCistomReqs.Name = "tabCistomReqs"
        Me.tabCistomReqs.Size = New System.Drawing.Size(552, 253)
        Me.tabCistomReqs.Text = "Custom Reqs"
        '
        'GroupControl9
        '
        Me.GroupControl9.Controls.Add(Me.btnPreviewRFQ)
        Me.GroupControl9.Controls.Add(Me.ckQuoteUseColor)
        Me.GroupControl9.Controls.Add(Me.colorQuotes)
        Me.GroupControl9.Controls.Add(Me.LabelControl11)
        Me.GroupControl9.Location = New System.Drawing.Point(56, 160)
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(445, 82)
        Me.GroupControl9.TabIndex = 30
        Me.GroupControl9.Text = "Customize Quotation Requests"
        '
        'btnPreviewRFQ
        '
        Me.btnPreviewRFQ.Location = New System.Drawing.Point(314, 55)
        Me.btnPreviewRFQ.Name = "btnPreviewRFQ"
        Me.btnPreviewRFQ.Size = New System.Drawing.Size(106, 18)
        Me.btnPreviewRFQ.TabIndex = 37
        Me.btnPreviewRFQ.Text = "Preview"
        '
        'ckQuoteUseColor
        '
        Me.ckQuoteUseColor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "QuoteUseColor", True))
        Me.ckQuoteUseColor.Location = New System.Drawing.Point(314, 34)
        Me.ckQuoteUseColor.Name = "ckQuoteUseColor"
        Me.ckQuoteUseColor.Properties.Caption = "Use Color"
        Me.ckQuoteUseColor.Size = New System.Drawing.Size(110, 15)
        Me.ckQuoteUseColor.TabIndex = 36
        '
        'colorQuotes
        '
        Me.colorQuotes.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPOSetup, "QuoteColor", True))
        Me.colorQuotes.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.colorQuotes.Location = New System.Drawing.Point(193, 33)
        Me.colorQuotes.Name = "colorQuotes"
        Me.colorQuotes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colorQuotes.Properties.ColorText = DevExpress.XtraEditors.Controls.ColorText.[Default]
        Me.colorQuotes.Size = New System.Drawing.Size(99, 20)
        Me.colorQuotes.TabIndex = 35
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(43, 36)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(129, 13)
        Me.LabelControl11.TabIndex = 34
        Me.LabelControl11.Text = "Tables - Background Color:"
        '
        'GroupControl8
        '
        Me.GroupControl8.Controls.Add(Me.btnPreviewReq)
        Me.GroupControl8.Controls.Add(Me.ckReqPrintBorders)
        Me.GroupControl8.Controls.Add(Me.ckReqUserFields)
        Me.GroupControl8.Controls.Add(Me.ckReqUseColor)
        Me.GroupControl8.Controls.Add(Me.colorReqs)
        Me.GroupControl8.Controls.Add(Me.LabelControl6)
        Me.GroupControl8.Controls.Add(Me.ComboBoxEdit1)
        Me.GroupControl8.Controls.Add(Me.LabelControl5)
        Me.GroupControl8.Location = New System.Drawing.Point(56, 3)
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(447, 151)
        Me.GroupControl8.TabIndex = 29
        Me.GroupControl8.Text = "Customize Purchase Requisitions"
        '
        'btnPreviewReq
        '
        Me.btnPreviewReq.Location = New System.Drawing.Point(316, 123)
        Me.btnPreviewReq.Name = "btnPreviewReq"
        Me.btnPreviewReq.Size = New System.Drawing.Size(106, 18)
        Me.btnPreviewReq.TabIndex = 36
        Me.btnPreviewReq.Text = "Preview"
        '
        'ckReqPrintBorders
        '
        Me.ckReqPrintBorders.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "ReqUseBorders", True))
        Me.ckReqPrintBorders.Location = New System.Drawing.Point(43, 122)
        Me.ckReqPrintBorders.Name = "ckReqPrintBorders"
        Me.ckReqPrintBorders.Properties.Caption = "Print Borders Around Tables"
        Me.ckReqPrintBorders.Size = New System.Drawing.Size(414, 15)
        Me.ckReqPrintBorders.TabIndex = 35
        '
        'ckReqUserFields
        '
        Me.ckReqUserFields.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "ReqPrintUser", True))
        Me.ckReqUserFields.Location = New System.Drawing.Point(43, 96)
        Me.ckReqUserFields.Name = "ckReqUserFields"
        Me.ckReqUserFields.Properties.Caption = "Include Info Line: User Defined Fields"
        Me.ckReqUserFields.Size = New System.Drawing.Size(414, 15)
        Me.ckReqUserFields.TabIndex = 34
        '
        'ckReqUseColor
        '
        Me.ckReqUseColor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "ReqUseColor", True))
        Me.ckReqUseColor.Location = New System.Drawing.Point(316, 70)
        Me.ckReqUseColor.Name = "ckReqUseColor"
        Me.ckReqUseColor.Properties.Caption = "Use Color"
        Me.ckReqUseColor.Size = New System.Drawing.Size(110, 15)
        Me.ckReqUseColor.TabIndex = 33
        '
        'colorReqs
        '
        Me.colorReqs.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPOSetup, "ReqBackColor", True))
        Me.colorReqs.EditValue = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.colorReqs.Location = New System.Drawing.Point(195, 68)
        Me.colorReqs.Name = "colorReqs"
        Me.colorReqs.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colorReqs.Properties.ColorText = DevExpress.XtraEditors.Controls.ColorText.[Default]
        Me.colorReqs.Size = New System.Drawing.Size(99, 20)
        Me.colorReqs.TabIndex = 32
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(45, 71)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(129, 13)
        Me.LabelControl6.TabIndex = 31
        Me.LabelControl6.Text = "Tables - Background Color:"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsPOSetup, "ReqOrientation", True))
        Me.ComboBoxEdit1.EditValue = "Portrait"
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(195, 37)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.ComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(99, 20)
        Me.ComboBoxEdit1.TabIndex = 30
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(45, 40)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(121, 13)
        Me.LabelControl5.TabIndex = 29
        Me.LabelControl5.Text = "Default Print Orientation:"
        '
        'tabApproval
        '
        Me.tabApproval.Controls.Add(Me.GroupControl11)
        Me.tabApproval.Controls.Add(Me.GroupControl6)
        Me.tabApproval.Controls.Add(Me.ckApproval)
        Me.tabApproval.Name = "tabApproval"
        Me.tabApproval.Size = New System.Drawing.Size(552, 253)
        Me.tabApproval.Text = "Approval"
        '
        'GroupControl11
        '
        Me.GroupControl11.Controls.Add(Me.txtApprovalEMail)
        Me.GroupControl11.Controls.Add(Me.LabelControl13)
        Me.GroupControl11.Location = New System.Drawing.Point(39, 141)
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.Size = New System.Drawing.Size(462, 93)
        Me.GroupControl11.TabIndex = 2
        Me.GroupControl11.Text = "Approval Mail Recipient (From this computer only)"
        '
        'txtApprovalEMail
        '
        Me.txtApprovalEMail.Location = New System.Drawing.Point(181, 45)
        Me.txtApprovalEMail.Name = "txtApprovalEMail"
        Me.txtApprovalEMail.Size = New System.Drawing.Size(263, 20)
        Me.txtApprovalEMail.TabIndex = 3
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(18, 48)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl13.TabIndex = 2
        Me.LabelControl13.Text = "Email Address:"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.txtApprovalLine)
        Me.GroupControl6.Location = New System.Drawing.Point(39, 42)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(462, 83)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Approval Line"
        '
        'txtApprovalLine
        '
        Me.txtApprovalLine.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "ApprovalText", True))
        Me.txtApprovalLine.Location = New System.Drawing.Point(18, 38)
        Me.txtApprovalLine.Name = "txtApprovalLine"
        Me.txtApprovalLine.Size = New System.Drawing.Size(426, 20)
        Me.txtApprovalLine.TabIndex = 0
        '
        'ckApproval
        '
        Me.ckApproval.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPOSetup, "UsePOApproval", True))
        Me.ckApproval.Location = New System.Drawing.Point(39, 21)
        Me.ckApproval.Name = "ckApproval"
        Me.ckApproval.Properties.Caption = "Use Approval Line on Purchase Orders"
        Me.ckApproval.Size = New System.Drawing.Size(268, 15)
        Me.ckApproval.TabIndex = 0
        '
        'tabUserFields
        '
        Me.tabUserFields.Controls.Add(Me.GroupControl7)
        Me.tabUserFields.Name = "tabUserFields"
        Me.tabUserFields.Size = New System.Drawing.Size(552, 253)
        Me.tabUserFields.Text = "User Fields"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.txtUser4)
        Me.GroupControl7.Controls.Add(Me.LabelControl10)
        Me.GroupControl7.Controls.Add(Me.txtUser3)
        Me.GroupControl7.Controls.Add(Me.LabelControl9)
        Me.GroupControl7.Controls.Add(Me.txtUser2)
        Me.GroupControl7.Controls.Add(Me.LabelControl8)
        Me.GroupControl7.Controls.Add(Me.txtUser1)
        Me.GroupControl7.Controls.Add(Me.LabelControl7)
        Me.GroupControl7.Location = New System.Drawing.Point(91, 37)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(360, 184)
        Me.GroupControl7.TabIndex = 0
        Me.GroupControl7.Text = "User Defined Fields Headings"
        '
        'txtUser4
        '
        Me.txtUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "User4", True))
        Me.txtUser4.Location = New System.Drawing.Point(164, 148)
        Me.txtUser4.Name = "txtUser4"
        Me.txtUser4.Size = New System.Drawing.Size(136, 20)
        Me.txtUser4.TabIndex = 7
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(51, 151)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl10.TabIndex = 6
        Me.LabelControl10.Text = "User Field 4"
        '
        'txtUser3
        '
        Me.txtUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "User3", True))
        Me.txtUser3.Location = New System.Drawing.Point(164, 113)
        Me.txtUser3.Name = "txtUser3"
        Me.txtUser3.Size = New System.Drawing.Size(136, 20)
        Me.txtUser3.TabIndex = 5
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(51, 116)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl9.TabIndex = 4
        Me.LabelControl9.Text = "User Field 3"
        '
        'txtUser2
        '
        Me.txtUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "User2", True))
        Me.txtUser2.Location = New System.Drawing.Point(164, 76)
        Me.txtUser2.Name = "txtUser2"
        Me.txtUser2.Size = New System.Drawing.Size(136, 20)
        Me.txtUser2.TabIndex = 3
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(51, 79)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "User Field 2"
        '
        'txtUser1
        '
        Me.txtUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPOSetup, "User1", True))
        Me.txtUser1.Location = New System.Drawing.Point(164, 40)
        Me.txtUser1.Name = "txtUser1"
        Me.txtUser1.Size = New System.Drawing.Size(136, 20)
        Me.txtUser1.TabIndex = 1
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(51, 43)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "User Field 1"
        '
        'taPOSetup
        '
        Me.taPOSetup.ClearBeforeFill = True
        '
        'frmPOSetup
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(592, 403)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPOSetup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Purchasing Setup"
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.ckPrintUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPOSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckWarnPrintDuplicates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPrintAcctInfo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinDecimalPlaces.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckUseTaxes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaxRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckUseNoPrefix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNextPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabComments.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.memoPOComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.memoReqComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabShipAddress.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.memoShipTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabISO.ResumeLayout(False)
        CType(Me.ckUseISO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtISOPOs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtISOReqs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCustomPO.ResumeLayout(False)
        Me.tabCustomPO.PerformLayout()
        CType(Me.ckPOUseColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.clPOBorderItems.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPOBorderInfoLines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPOBorderVendor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPOLine3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPOLine2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPOLine1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboOrientation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDocumentStyle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colorPO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCistomReqs.ResumeLayout(False)
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.ckQuoteUseColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colorQuotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.ckReqPrintBorders.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckReqUserFields.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckReqUseColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colorReqs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabApproval.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        Me.GroupControl11.PerformLayout()
        CType(Me.txtApprovalEMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.txtApprovalLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckApproval.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabUserFields.ResumeLayout(False)
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabGeneral As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents spinDecimalPlaces As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckUseTaxes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtTaxRate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTaxRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckUseNoPrefix As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtNextPO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNextNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabComments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ckWarnPrintDuplicates As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPrintAcctInfo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents memoPOComments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents memoReqComments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tabShipAddress As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents memoShipTo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tabISO As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ckUseISO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtISOPOs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtISOReqs As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tabCustomPO As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents clPOBorderItems As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPOBorderInfoLines As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPOBorderVendor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPOLine3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPOLine2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPOLine1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboOrientation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboDocumentStyle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colorPO As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckPOUseColor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents bsPOSetup As System.Windows.Forms.BindingSource
    Friend WithEvents ZalroZaDataSet As ZalroZaDataSet
    Friend WithEvents taPOSetup As ElleRia.ZalroZaDataSetTableAdapters.POSetupTableAdapter
    Friend WithEvents ckPrintUnits As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tabCistomReqs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabApproval As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtApprovalLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ckApproval As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tabUserFields As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtUser4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUser1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckQuoteUseColor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colorQuotes As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl8 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckReqPrintBorders As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckReqUserFields As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckReqUseColor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colorReqs As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtApprovalEMail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPreviewPO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPreviewReq As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPreviewRFQ As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPOTerms As DevExpress.XtraEditors.SimpleButton
End Class
