<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainSettings))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.components = New System.ComponentModel.Container()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.TabMainSettings = New DevExpress.XtraTab.XtraTabControl()
        Me.tabCompany = New DevExpress.XtraTab.XtraTabPage()
        Me.ckUseOutlook = New DevExpress.XtraEditors.CheckEdit()
        Me.bsMainSettings = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New MCMainDataSet()
        Me.grpLogo = New DevExpress.XtraEditors.GroupControl()
        Me.picPicture = New DevExpress.XtraEditors.PictureEdit()
        Me.lblLogo = New DevExpress.XtraEditors.LabelControl()
        Me.grpCompanyInfo = New DevExpress.XtraEditors.GroupControl()
        Me.txtURL = New DevExpress.XtraEditors.TextEdit()
        Me.lblURL = New DevExpress.XtraEditors.LabelControl()
        Me.txtFaxNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblFaxNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtPhoneNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblPhoneNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtPostalCode = New DevExpress.XtraEditors.TextEdit()
        Me.lblPostal = New DevExpress.XtraEditors.LabelControl()
        Me.txtRegion = New DevExpress.XtraEditors.TextEdit()
        Me.lblRegion = New DevExpress.XtraEditors.LabelControl()
        Me.txtCity = New DevExpress.XtraEditors.TextEdit()
        Me.lblCoCity = New DevExpress.XtraEditors.LabelControl()
        Me.txtAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCoAddress2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblAddress1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCoName = New DevExpress.XtraEditors.TextEdit()
        Me.lblCoName = New DevExpress.XtraEditors.LabelControl()
        Me.tabAutoEmail = New DevExpress.XtraTab.XtraTabPage()
        Me.grpAutoEmail = New DevExpress.XtraEditors.GroupControl()
        Me.btnSendNow = New DevExpress.XtraEditors.SimpleButton()
        Me.spinDaysAdvance = New DevExpress.XtraEditors.SpinEdit()
        Me.lblAdvanced = New DevExpress.XtraEditors.LabelControl()
        Me.ckAllowPrinting = New DevExpress.XtraEditors.CheckEdit()
        Me.ckAllowSending = New DevExpress.XtraEditors.CheckEdit()
        Me.cboEmailTo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblEmailTo = New DevExpress.XtraEditors.LabelControl()
        Me.cboWOTypes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblWOTypes = New DevExpress.XtraEditors.LabelControl()
        Me.cboExportFormat = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblExportFormat = New DevExpress.XtraEditors.LabelControl()
        Me.tabRecipients = New DevExpress.XtraTab.XtraTabPage()
        Me.grpIssues = New DevExpress.XtraEditors.GroupControl()
        Me.btnNewIssueTo = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNewIssueTo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ckAllowNewIssues = New DevExpress.XtraEditors.CheckEdit()
        Me.grpNewPOs = New DevExpress.XtraEditors.GroupControl()
        Me.btnNewBuyTo = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNewBuyTo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ckAllowNewBuy = New DevExpress.XtraEditors.CheckEdit()
        Me.grpWorkOrders = New DevExpress.XtraEditors.GroupControl()
        Me.btnNewWOTo = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNewWOTo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ckAllowNewWO = New DevExpress.XtraEditors.CheckEdit()
        Me.tabOptions = New DevExpress.XtraTab.XtraTabPage()
        Me.grpSpell = New DevExpress.XtraEditors.GroupControl()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSpellFolder = New DevExpress.XtraEditors.TextEdit()
        Me.btnDatabasePaths = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEmailAccounts = New DevExpress.XtraEditors.SimpleButton()
        Me.grpReports = New DevExpress.XtraEditors.GroupControl()
        Me.ckConserveInk = New DevExpress.XtraEditors.CheckEdit()
        Me.taMainSettings = New Maintenance_Coordinator.MCMainDataSetTableAdapters.MainSettingsTableAdapter()
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog()
        CType(Me.TabMainSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabMainSettings.SuspendLayout()
        Me.tabCompany.SuspendLayout()
        CType(Me.ckUseOutlook.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMainSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLogo.SuspendLayout()
        CType(Me.picPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCompanyInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCompanyInfo.SuspendLayout()
        CType(Me.txtURL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaxNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostalCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAutoEmail.SuspendLayout()
        CType(Me.grpAutoEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAutoEmail.SuspendLayout()
        CType(Me.spinDaysAdvance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAllowPrinting.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAllowSending.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEmailTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboWOTypes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboExportFormat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabRecipients.SuspendLayout()
        CType(Me.grpIssues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIssues.SuspendLayout()
        CType(Me.txtNewIssueTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAllowNewIssues.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpNewPOs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNewPOs.SuspendLayout()
        CType(Me.txtNewBuyTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAllowNewBuy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpWorkOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpWorkOrders.SuspendLayout()
        CType(Me.txtNewWOTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAllowNewWO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOptions.SuspendLayout()
        CType(Me.grpSpell, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSpell.SuspendLayout()
        CType(Me.txtSpellFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReports.SuspendLayout()
        CType(Me.ckConserveInk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ImageIndex = 2
        Me.Label2.ImageList = Me.LargeImages
        Me.Label2.Location = New System.Drawing.Point(24, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(217, 29)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "      Main Settings"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Properties32h.png")
        Me.LargeImages.Images.SetKeyName(3, "Config_Mail_32h.png")
        Me.LargeImages.Images.SetKeyName(4, "Config_Data32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(511, 420)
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
        Me.btnOK.Location = New System.Drawing.Point(124, 420)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 38)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        '
        'TabMainSettings
        '
        Me.TabMainSettings.Location = New System.Drawing.Point(12, 60)
        Me.TabMainSettings.Name = "TabMainSettings"
        Me.TabMainSettings.SelectedTabPage = Me.tabCompany
        Me.TabMainSettings.Size = New System.Drawing.Size(672, 354)
        Me.TabMainSettings.TabIndex = 7
        Me.TabMainSettings.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabCompany, Me.tabAutoEmail, Me.tabRecipients, Me.tabOptions})
        '
        'tabCompany
        '
        Me.tabCompany.Controls.Add(Me.ckUseOutlook)
        Me.tabCompany.Controls.Add(Me.grpLogo)
        Me.tabCompany.Controls.Add(Me.grpCompanyInfo)
        Me.tabCompany.Name = "tabCompany"
        Me.tabCompany.Size = New System.Drawing.Size(666, 326)
        Me.tabCompany.Text = "Company Information"
        '
        'ckUseOutlook
        '
        Me.ckUseOutlook.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMainSettings, "UseOutlook", True))
        Me.ckUseOutlook.Location = New System.Drawing.Point(455, 269)
        Me.ckUseOutlook.Name = "ckUseOutlook"
        Me.ckUseOutlook.Properties.Caption = "Use Outlook for Sending E-Mails"
        Me.ckUseOutlook.Size = New System.Drawing.Size(178, 15)
        Me.ckUseOutlook.TabIndex = 2
        Me.ckUseOutlook.Visible = False
        '
        'bsMainSettings
        '
        Me.bsMainSettings.DataMember = "MainSettings"
        Me.bsMainSettings.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grpLogo
        '
        Me.grpLogo.Controls.Add(Me.picPicture)
        Me.grpLogo.Controls.Add(Me.lblLogo)
        Me.grpLogo.Location = New System.Drawing.Point(455, 23)
        Me.grpLogo.Name = "grpLogo"
        Me.grpLogo.Size = New System.Drawing.Size(178, 193)
        Me.grpLogo.TabIndex = 1
        Me.grpLogo.Text = "Company Logo"
        '
        'picPicture
        '
        Me.picPicture.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.bsMainSettings, "Logo", True))
        Me.picPicture.Location = New System.Drawing.Point(31, 39)
        Me.picPicture.MinimumSize = New System.Drawing.Size(0, 85)
        Me.picPicture.Name = "picPicture"
        Me.picPicture.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.picPicture.Size = New System.Drawing.Size(119, 106)
        Me.picPicture.TabIndex = 42
        '
        'lblLogo
        '
        Me.lblLogo.Location = New System.Drawing.Point(19, 169)
        Me.lblLogo.Name = "lblLogo"
        Me.lblLogo.Size = New System.Drawing.Size(140, 13)
        Me.lblLogo.TabIndex = 1
        Me.lblLogo.Text = "Right Mouse Click for Options"
        '
        'grpCompanyInfo
        '
        Me.grpCompanyInfo.Controls.Add(Me.txtURL)
        Me.grpCompanyInfo.Controls.Add(Me.lblURL)
        Me.grpCompanyInfo.Controls.Add(Me.txtFaxNo)
        Me.grpCompanyInfo.Controls.Add(Me.lblFaxNo)
        Me.grpCompanyInfo.Controls.Add(Me.txtPhoneNo)
        Me.grpCompanyInfo.Controls.Add(Me.lblPhoneNo)
        Me.grpCompanyInfo.Controls.Add(Me.txtPostalCode)
        Me.grpCompanyInfo.Controls.Add(Me.lblPostal)
        Me.grpCompanyInfo.Controls.Add(Me.txtRegion)
        Me.grpCompanyInfo.Controls.Add(Me.lblRegion)
        Me.grpCompanyInfo.Controls.Add(Me.txtCity)
        Me.grpCompanyInfo.Controls.Add(Me.lblCoCity)
        Me.grpCompanyInfo.Controls.Add(Me.txtAddress2)
        Me.grpCompanyInfo.Controls.Add(Me.lblCoAddress2)
        Me.grpCompanyInfo.Controls.Add(Me.txtAddress1)
        Me.grpCompanyInfo.Controls.Add(Me.lblAddress1)
        Me.grpCompanyInfo.Controls.Add(Me.txtCoName)
        Me.grpCompanyInfo.Controls.Add(Me.lblCoName)
        Me.grpCompanyInfo.Location = New System.Drawing.Point(25, 23)
        Me.grpCompanyInfo.Name = "grpCompanyInfo"
        Me.grpCompanyInfo.Size = New System.Drawing.Size(370, 278)
        Me.grpCompanyInfo.TabIndex = 0
        Me.grpCompanyInfo.Text = "Company Information"
        '
        'txtURL
        '
        Me.txtURL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "WebSite", True))
        Me.txtURL.Location = New System.Drawing.Point(131, 244)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.Properties.MaxLength = 20
        Me.txtURL.Size = New System.Drawing.Size(217, 20)
        Me.txtURL.TabIndex = 17
        '
        'lblURL
        '
        Me.lblURL.Location = New System.Drawing.Point(16, 247)
        Me.lblURL.Name = "lblURL"
        Me.lblURL.Size = New System.Drawing.Size(78, 13)
        Me.lblURL.TabIndex = 16
        Me.lblURL.Text = "Web-Site (URL):"
        '
        'txtFaxNo
        '
        Me.txtFaxNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "FaxNo", True))
        Me.txtFaxNo.Location = New System.Drawing.Point(131, 218)
        Me.txtFaxNo.Name = "txtFaxNo"
        Me.txtFaxNo.Properties.MaxLength = 15
        Me.txtFaxNo.Size = New System.Drawing.Size(217, 20)
        Me.txtFaxNo.TabIndex = 15
        '
        'lblFaxNo
        '
        Me.lblFaxNo.Location = New System.Drawing.Point(16, 221)
        Me.lblFaxNo.Name = "lblFaxNo"
        Me.lblFaxNo.Size = New System.Drawing.Size(38, 13)
        Me.lblFaxNo.TabIndex = 14
        Me.lblFaxNo.Text = "Fax No:"
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "Telephone", True))
        Me.txtPhoneNo.Location = New System.Drawing.Point(131, 192)
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.Properties.MaxLength = 15
        Me.txtPhoneNo.Size = New System.Drawing.Size(217, 20)
        Me.txtPhoneNo.TabIndex = 13
        '
        'lblPhoneNo
        '
        Me.lblPhoneNo.Location = New System.Drawing.Point(16, 195)
        Me.lblPhoneNo.Name = "lblPhoneNo"
        Me.lblPhoneNo.Size = New System.Drawing.Size(70, 13)
        Me.lblPhoneNo.TabIndex = 12
        Me.lblPhoneNo.Text = "Telephone No:"
        '
        'txtPostalCode
        '
        Me.txtPostalCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "Postal", True))
        Me.txtPostalCode.Location = New System.Drawing.Point(131, 166)
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.Properties.MaxLength = 10
        Me.txtPostalCode.Size = New System.Drawing.Size(217, 20)
        Me.txtPostalCode.TabIndex = 11
        '
        'lblPostal
        '
        Me.lblPostal.Location = New System.Drawing.Point(16, 169)
        Me.lblPostal.Name = "lblPostal"
        Me.lblPostal.Size = New System.Drawing.Size(61, 13)
        Me.lblPostal.TabIndex = 10
        Me.lblPostal.Text = "Postal Code:"
        '
        'txtRegion
        '
        Me.txtRegion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "Region", True))
        Me.txtRegion.Location = New System.Drawing.Point(131, 140)
        Me.txtRegion.Name = "txtRegion"
        Me.txtRegion.Properties.MaxLength = 2
        Me.txtRegion.Size = New System.Drawing.Size(217, 20)
        Me.txtRegion.TabIndex = 9
        '
        'lblRegion
        '
        Me.lblRegion.Location = New System.Drawing.Point(16, 143)
        Me.lblRegion.Name = "lblRegion"
        Me.lblRegion.Size = New System.Drawing.Size(79, 13)
        Me.lblRegion.TabIndex = 8
        Me.lblRegion.Text = "State or Region:"
        '
        'txtCity
        '
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "City", True))
        Me.txtCity.Location = New System.Drawing.Point(131, 114)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Properties.MaxLength = 30
        Me.txtCity.Size = New System.Drawing.Size(217, 20)
        Me.txtCity.TabIndex = 7
        '
        'lblCoCity
        '
        Me.lblCoCity.Location = New System.Drawing.Point(16, 117)
        Me.lblCoCity.Name = "lblCoCity"
        Me.lblCoCity.Size = New System.Drawing.Size(23, 13)
        Me.lblCoCity.TabIndex = 6
        Me.lblCoCity.Text = "City:"
        '
        'txtAddress2
        '
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "Address2", True))
        Me.txtAddress2.Location = New System.Drawing.Point(131, 88)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Properties.MaxLength = 50
        Me.txtAddress2.Size = New System.Drawing.Size(217, 20)
        Me.txtAddress2.TabIndex = 5
        '
        'lblCoAddress2
        '
        Me.lblCoAddress2.Location = New System.Drawing.Point(16, 91)
        Me.lblCoAddress2.Name = "lblCoAddress2"
        Me.lblCoAddress2.Size = New System.Drawing.Size(43, 13)
        Me.lblCoAddress2.TabIndex = 4
        Me.lblCoAddress2.Text = "Address:"
        '
        'txtAddress1
        '
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "Address1", True))
        Me.txtAddress1.Location = New System.Drawing.Point(131, 62)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Properties.MaxLength = 50
        Me.txtAddress1.Size = New System.Drawing.Size(217, 20)
        Me.txtAddress1.TabIndex = 3
        '
        'lblAddress1
        '
        Me.lblAddress1.Location = New System.Drawing.Point(16, 65)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(43, 13)
        Me.lblAddress1.TabIndex = 2
        Me.lblAddress1.Text = "Address:"
        '
        'txtCoName
        '
        Me.txtCoName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "Company", True))
        Me.txtCoName.Location = New System.Drawing.Point(131, 36)
        Me.txtCoName.Name = "txtCoName"
        Me.txtCoName.Properties.MaxLength = 50
        Me.txtCoName.Size = New System.Drawing.Size(217, 20)
        Me.txtCoName.TabIndex = 1
        '
        'lblCoName
        '
        Me.lblCoName.Location = New System.Drawing.Point(16, 39)
        Me.lblCoName.Name = "lblCoName"
        Me.lblCoName.Size = New System.Drawing.Size(79, 13)
        Me.lblCoName.TabIndex = 0
        Me.lblCoName.Text = "Company Name:"
        '
        'tabAutoEmail
        '
        Me.tabAutoEmail.Controls.Add(Me.grpAutoEmail)
        Me.tabAutoEmail.Name = "tabAutoEmail"
        Me.tabAutoEmail.Size = New System.Drawing.Size(666, 326)
        Me.tabAutoEmail.Text = "Auto Email Settings"
        '
        'grpAutoEmail
        '
        Me.grpAutoEmail.Controls.Add(Me.btnSendNow)
        Me.grpAutoEmail.Controls.Add(Me.spinDaysAdvance)
        Me.grpAutoEmail.Controls.Add(Me.lblAdvanced)
        Me.grpAutoEmail.Controls.Add(Me.ckAllowPrinting)
        Me.grpAutoEmail.Controls.Add(Me.ckAllowSending)
        Me.grpAutoEmail.Controls.Add(Me.cboEmailTo)
        Me.grpAutoEmail.Controls.Add(Me.lblEmailTo)
        Me.grpAutoEmail.Controls.Add(Me.cboWOTypes)
        Me.grpAutoEmail.Controls.Add(Me.lblWOTypes)
        Me.grpAutoEmail.Controls.Add(Me.cboExportFormat)
        Me.grpAutoEmail.Controls.Add(Me.lblExportFormat)
        Me.grpAutoEmail.Location = New System.Drawing.Point(85, 39)
        Me.grpAutoEmail.Name = "grpAutoEmail"
        Me.grpAutoEmail.Size = New System.Drawing.Size(503, 251)
        Me.grpAutoEmail.TabIndex = 1
        Me.grpAutoEmail.Text = "Auto Email Setup Options  (Work Orders)"
        '
        'btnSendNow
        '
        Me.btnSendNow.Location = New System.Drawing.Point(321, 185)
        Me.btnSendNow.Name = "btnSendNow"
        Me.btnSendNow.Size = New System.Drawing.Size(87, 23)
        Me.btnSendNow.TabIndex = 10
        Me.btnSendNow.Text = "Send Now"
        '
        'spinDaysAdvance
        '
        Me.spinDaysAdvance.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMainSettings, "AutoDaysAdvance", True))
        Me.spinDaysAdvance.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinDaysAdvance.Location = New System.Drawing.Point(234, 129)
        Me.spinDaysAdvance.Name = "spinDaysAdvance"
        Me.spinDaysAdvance.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinDaysAdvance.Properties.MaxValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.spinDaysAdvance.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinDaysAdvance.Size = New System.Drawing.Size(100, 20)
        Me.spinDaysAdvance.TabIndex = 9
        '
        'lblAdvanced
        '
        Me.lblAdvanced.Location = New System.Drawing.Point(39, 137)
        Me.lblAdvanced.Name = "lblAdvanced"
        Me.lblAdvanced.Size = New System.Drawing.Size(84, 13)
        Me.lblAdvanced.TabIndex = 8
        Me.lblAdvanced.Text = "Days in Advance:"
        '
        'ckAllowPrinting
        '
        Me.ckAllowPrinting.Location = New System.Drawing.Point(50, 220)
        Me.ckAllowPrinting.Name = "ckAllowPrinting"
        Me.ckAllowPrinting.Properties.Caption = "Allow printing from this computer"
        Me.ckAllowPrinting.Size = New System.Drawing.Size(304, 15)
        Me.ckAllowPrinting.TabIndex = 7
        '
        'ckAllowSending
        '
        Me.ckAllowSending.Location = New System.Drawing.Point(50, 184)
        Me.ckAllowSending.Name = "ckAllowSending"
        Me.ckAllowSending.Properties.Caption = "Allow sending emails from this computer"
        Me.ckAllowSending.Size = New System.Drawing.Size(273, 15)
        Me.ckAllowSending.TabIndex = 6
        '
        'cboEmailTo
        '
        Me.cboEmailTo.EditValue = "Resource Assignment 1"
        Me.cboEmailTo.Location = New System.Drawing.Point(234, 103)
        Me.cboEmailTo.Name = "cboEmailTo"
        Me.cboEmailTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEmailTo.Properties.Items.AddRange(New Object() {"Resource Assignment 1", "Resource Assign 1 and 2", "All 3 Resources"})
        Me.cboEmailTo.Size = New System.Drawing.Size(174, 20)
        Me.cboEmailTo.TabIndex = 5
        '
        'lblEmailTo
        '
        Me.lblEmailTo.Location = New System.Drawing.Point(39, 106)
        Me.lblEmailTo.Name = "lblEmailTo"
        Me.lblEmailTo.Size = New System.Drawing.Size(66, 13)
        Me.lblEmailTo.TabIndex = 4
        Me.lblEmailTo.Text = "Who to Email:"
        '
        'cboWOTypes
        '
        Me.cboWOTypes.EditValue = "Recurring Types (PMs)"
        Me.cboWOTypes.Location = New System.Drawing.Point(234, 74)
        Me.cboWOTypes.Name = "cboWOTypes"
        Me.cboWOTypes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboWOTypes.Properties.Items.AddRange(New Object() {"Recurring Types (PMs)", "Standard Work Orders", "All Work Order Types"})
        Me.cboWOTypes.Size = New System.Drawing.Size(174, 20)
        Me.cboWOTypes.TabIndex = 3
        '
        'lblWOTypes
        '
        Me.lblWOTypes.Location = New System.Drawing.Point(39, 77)
        Me.lblWOTypes.Name = "lblWOTypes"
        Me.lblWOTypes.Size = New System.Drawing.Size(92, 13)
        Me.lblWOTypes.TabIndex = 2
        Me.lblWOTypes.Text = "Work Order Types:"
        '
        'cboExportFormat
        '
        Me.cboExportFormat.EditValue = "Acrobat PDF (*.pdf)"
        Me.cboExportFormat.Location = New System.Drawing.Point(234, 41)
        Me.cboExportFormat.Name = "cboExportFormat"
        Me.cboExportFormat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboExportFormat.Properties.Items.AddRange(New Object() {"Acrobat PDF (*.pdf)", "Rich Text Format (*.rtf)", "Auto Print Only", "Mail PDF and Print", "Mail RTF amd Print"})
        Me.cboExportFormat.Size = New System.Drawing.Size(174, 20)
        Me.cboExportFormat.TabIndex = 1
        '
        'lblExportFormat
        '
        Me.lblExportFormat.Location = New System.Drawing.Point(39, 44)
        Me.lblExportFormat.Name = "lblExportFormat"
        Me.lblExportFormat.Size = New System.Drawing.Size(92, 13)
        Me.lblExportFormat.TabIndex = 0
        Me.lblExportFormat.Text = "Export File Format:"
        '
        'tabRecipients
        '
        Me.tabRecipients.Controls.Add(Me.grpIssues)
        Me.tabRecipients.Controls.Add(Me.grpNewPOs)
        Me.tabRecipients.Controls.Add(Me.grpWorkOrders)
        Me.tabRecipients.Name = "tabRecipients"
        Me.tabRecipients.Size = New System.Drawing.Size(666, 326)
        Me.tabRecipients.Text = "New Email Notices"
        '
        'grpIssues
        '
        Me.grpIssues.Controls.Add(Me.btnNewIssueTo)
        Me.grpIssues.Controls.Add(Me.txtNewIssueTo)
        Me.grpIssues.Controls.Add(Me.LabelControl3)
        Me.grpIssues.Controls.Add(Me.ckAllowNewIssues)
        Me.grpIssues.Location = New System.Drawing.Point(34, 217)
        Me.grpIssues.Name = "grpIssues"
        Me.grpIssues.Size = New System.Drawing.Size(598, 99)
        Me.grpIssues.TabIndex = 2
        Me.grpIssues.Text = "New Open Issues Notices"
        '
        'btnNewIssueTo
        '
        Me.btnNewIssueTo.Location = New System.Drawing.Point(488, 56)
        Me.btnNewIssueTo.Name = "btnNewIssueTo"
        Me.btnNewIssueTo.Size = New System.Drawing.Size(75, 23)
        Me.btnNewIssueTo.TabIndex = 7
        Me.btnNewIssueTo.Text = "Select"
        '
        'txtNewIssueTo
        '
        Me.txtNewIssueTo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "NewIssueTo", True))
        Me.txtNewIssueTo.Location = New System.Drawing.Point(160, 58)
        Me.txtNewIssueTo.Name = "txtNewIssueTo"
        Me.txtNewIssueTo.Size = New System.Drawing.Size(295, 20)
        Me.txtNewIssueTo.TabIndex = 6
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(34, 61)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Email Notice To:"
        '
        'ckAllowNewIssues
        '
        Me.ckAllowNewIssues.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMainSettings, "AutoIncludeIssues", True))
        Me.ckAllowNewIssues.Location = New System.Drawing.Point(34, 31)
        Me.ckAllowNewIssues.Name = "ckAllowNewIssues"
        Me.ckAllowNewIssues.Properties.Caption = "Allow Notices"
        Me.ckAllowNewIssues.Size = New System.Drawing.Size(97, 15)
        Me.ckAllowNewIssues.TabIndex = 4
        '
        'grpNewPOs
        '
        Me.grpNewPOs.Controls.Add(Me.btnNewBuyTo)
        Me.grpNewPOs.Controls.Add(Me.txtNewBuyTo)
        Me.grpNewPOs.Controls.Add(Me.LabelControl2)
        Me.grpNewPOs.Controls.Add(Me.ckAllowNewBuy)
        Me.grpNewPOs.Location = New System.Drawing.Point(34, 114)
        Me.grpNewPOs.Name = "grpNewPOs"
        Me.grpNewPOs.Size = New System.Drawing.Size(598, 99)
        Me.grpNewPOs.TabIndex = 1
        Me.grpNewPOs.Text = "New Purchase Requisition Notices"
        '
        'btnNewBuyTo
        '
        Me.btnNewBuyTo.Location = New System.Drawing.Point(488, 56)
        Me.btnNewBuyTo.Name = "btnNewBuyTo"
        Me.btnNewBuyTo.Size = New System.Drawing.Size(75, 23)
        Me.btnNewBuyTo.TabIndex = 7
        Me.btnNewBuyTo.Text = "Select"
        '
        'txtNewBuyTo
        '
        Me.txtNewBuyTo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "NewBuyTo", True))
        Me.txtNewBuyTo.Location = New System.Drawing.Point(160, 58)
        Me.txtNewBuyTo.Name = "txtNewBuyTo"
        Me.txtNewBuyTo.Size = New System.Drawing.Size(295, 20)
        Me.txtNewBuyTo.TabIndex = 6
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(34, 61)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Email Notice To:"
        '
        'ckAllowNewBuy
        '
        Me.ckAllowNewBuy.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMainSettings, "AutoIncludePOs", True))
        Me.ckAllowNewBuy.Location = New System.Drawing.Point(34, 31)
        Me.ckAllowNewBuy.Name = "ckAllowNewBuy"
        Me.ckAllowNewBuy.Properties.Caption = "Allow Notices"
        Me.ckAllowNewBuy.Size = New System.Drawing.Size(97, 15)
        Me.ckAllowNewBuy.TabIndex = 4
        '
        'grpWorkOrders
        '
        Me.grpWorkOrders.Controls.Add(Me.btnNewWOTo)
        Me.grpWorkOrders.Controls.Add(Me.txtNewWOTo)
        Me.grpWorkOrders.Controls.Add(Me.LabelControl1)
        Me.grpWorkOrders.Controls.Add(Me.ckAllowNewWO)
        Me.grpWorkOrders.Location = New System.Drawing.Point(33, 12)
        Me.grpWorkOrders.Name = "grpWorkOrders"
        Me.grpWorkOrders.Size = New System.Drawing.Size(598, 99)
        Me.grpWorkOrders.TabIndex = 0
        Me.grpWorkOrders.Text = "New Work Requests Notices"
        '
        'btnNewWOTo
        '
        Me.btnNewWOTo.Location = New System.Drawing.Point(489, 61)
        Me.btnNewWOTo.Name = "btnNewWOTo"
        Me.btnNewWOTo.Size = New System.Drawing.Size(75, 23)
        Me.btnNewWOTo.TabIndex = 3
        Me.btnNewWOTo.Text = "Select"
        '
        'txtNewWOTo
        '
        Me.txtNewWOTo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMainSettings, "NewWOTo", True))
        Me.txtNewWOTo.Location = New System.Drawing.Point(161, 63)
        Me.txtNewWOTo.Name = "txtNewWOTo"
        Me.txtNewWOTo.Size = New System.Drawing.Size(295, 20)
        Me.txtNewWOTo.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(35, 66)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Email Notice To:"
        '
        'ckAllowNewWO
        '
        Me.ckAllowNewWO.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMainSettings, "AutoIncludeNewWO", True))
        Me.ckAllowNewWO.Location = New System.Drawing.Point(35, 36)
        Me.ckAllowNewWO.Name = "ckAllowNewWO"
        Me.ckAllowNewWO.Properties.Caption = "Allow Notices"
        Me.ckAllowNewWO.Size = New System.Drawing.Size(97, 15)
        Me.ckAllowNewWO.TabIndex = 0
        '
        'tabOptions
        '
        Me.tabOptions.Controls.Add(Me.grpSpell)
        Me.tabOptions.Controls.Add(Me.btnDatabasePaths)
        Me.tabOptions.Controls.Add(Me.btnEmailAccounts)
        Me.tabOptions.Controls.Add(Me.grpReports)
        Me.tabOptions.Name = "tabOptions"
        Me.tabOptions.Size = New System.Drawing.Size(666, 326)
        Me.tabOptions.Text = "Other Settings"
        '
        'grpSpell
        '
        Me.grpSpell.Controls.Add(Me.btnBrowse)
        Me.grpSpell.Controls.Add(Me.txtSpellFolder)
        Me.grpSpell.Location = New System.Drawing.Point(91, 238)
        Me.grpSpell.Name = "grpSpell"
        Me.grpSpell.Size = New System.Drawing.Size(465, 72)
        Me.grpSpell.TabIndex = 3
        Me.grpSpell.Text = "Spell Checking Dictionaries Folder"
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(383, 33)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(55, 21)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Browse"
        '
        'txtSpellFolder
        '
        Me.txtSpellFolder.Location = New System.Drawing.Point(20, 34)
        Me.txtSpellFolder.Name = "txtSpellFolder"
        Me.txtSpellFolder.Size = New System.Drawing.Size(348, 20)
        Me.txtSpellFolder.TabIndex = 0
        '
        'btnDatabasePaths
        '
        Me.btnDatabasePaths.ImageIndex = 4
        Me.btnDatabasePaths.ImageList = Me.LargeImages
        Me.btnDatabasePaths.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDatabasePaths.Location = New System.Drawing.Point(188, 171)
        Me.btnDatabasePaths.Name = "btnDatabasePaths"
        Me.btnDatabasePaths.Size = New System.Drawing.Size(253, 61)
        Me.btnDatabasePaths.TabIndex = 2
        Me.btnDatabasePaths.Text = "Database Connections"
        '
        'btnEmailAccounts
        '
        Me.btnEmailAccounts.ImageIndex = 3
        Me.btnEmailAccounts.ImageList = Me.LargeImages
        Me.btnEmailAccounts.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEmailAccounts.Location = New System.Drawing.Point(188, 104)
        Me.btnEmailAccounts.Name = "btnEmailAccounts"
        Me.btnEmailAccounts.Size = New System.Drawing.Size(253, 61)
        Me.btnEmailAccounts.TabIndex = 1
        Me.btnEmailAccounts.Text = "Email Settings"
        '
        'grpReports
        '
        Me.grpReports.Controls.Add(Me.ckConserveInk)
        Me.grpReports.Location = New System.Drawing.Point(188, 26)
        Me.grpReports.Name = "grpReports"
        Me.grpReports.Size = New System.Drawing.Size(253, 72)
        Me.grpReports.TabIndex = 0
        Me.grpReports.Text = "Reports"
        '
        'ckConserveInk
        '
        Me.ckConserveInk.Location = New System.Drawing.Point(38, 39)
        Me.ckConserveInk.Name = "ckConserveInk"
        Me.ckConserveInk.Properties.Caption = "Conserve Ink on Reports"
        Me.ckConserveInk.Size = New System.Drawing.Size(173, 15)
        Me.ckConserveInk.TabIndex = 0
        '
        'taMainSettings
        '
        Me.taMainSettings.ClearBeforeFill = True
        '
        'frmMainSettings
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(709, 475)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabMainSettings)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmMainSettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Application Settings"
        CType(Me.TabMainSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabMainSettings.ResumeLayout(False)
        Me.tabCompany.ResumeLayout(False)
        CType(Me.ckUseOutlook.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMainSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLogo.ResumeLayout(False)
        Me.grpLogo.PerformLayout()
        CType(Me.picPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCompanyInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCompanyInfo.ResumeLayout(False)
        Me.grpCompanyInfo.PerformLayout()
        CType(Me.txtURL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaxNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostalCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAutoEmail.ResumeLayout(False)
        CType(Me.grpAutoEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAutoEmail.ResumeLayout(False)
        Me.grpAutoEmail.PerformLayout()
        CType(Me.spinDaysAdvance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAllowPrinting.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAllowSending.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEmailTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboWOTypes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboExportFormat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabRecipients.ResumeLayout(False)
        CType(Me.grpIssues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIssues.ResumeLayout(False)
        Me.grpIssues.PerformLayout()
        CType(Me.txtNewIssueTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAllowNewIssues.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpNewPOs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNewPOs.ResumeLayout(False)
        Me.grpNewPOs.PerformLayout()
        CType(Me.txtNewBuyTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAllowNewBuy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpWorkOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpWorkOrders.ResumeLayout(False)
        Me.grpWorkOrders.PerformLayout()
        CType(Me.txtNewWOTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAllowNewWO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOptions.ResumeLayout(False)
        CType(Me.grpSpell, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSpell.ResumeLayout(False)
        CType(Me.txtSpellFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReports.ResumeLayout(False)
        CType(Me.ckConserveInk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabMainSettings As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabCompany As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grpLogo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblLogo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grpCompanyInfo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtURL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblURL As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFaxNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFaxNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPhoneNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPhoneNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPostalCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPostal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRegion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRegion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCoCity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCoAddress2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAddress1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCoName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCoName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabAutoEmail As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grpAutoEmail As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckAllowPrinting As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckAllowSending As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboEmailTo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblEmailTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboWOTypes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblWOTypes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboExportFormat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblExportFormat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabOptions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnEmailAccounts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpReports As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckConserveInk As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnDatabasePaths As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabRecipients As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grpIssues As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnNewIssueTo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNewIssueTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckAllowNewIssues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grpNewPOs As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnNewBuyTo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNewBuyTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckAllowNewBuy As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grpWorkOrders As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnNewWOTo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNewWOTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckAllowNewWO As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents spinDaysAdvance As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblAdvanced As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSendNow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents picPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents bsMainSettings As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As MCMainDataSet
    Friend WithEvents taMainSettings As Maintenance_Coordinator.MCMainDataSetTableAdapters.MainSettingsTableAdapter
    Friend WithEvents ckUseOutlook As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents grpSpell As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSpellFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
End Class
