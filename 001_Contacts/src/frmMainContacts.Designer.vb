Partial Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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

    'Creates the declared controls, their bindings, captions and the ribbon, arranged simply.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.rbFilterGeneral = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDefaultSort = New DevExpress.XtraBars.BarButtonItem()
        Me.rbCopyContact = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPasteContact = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGroupPhones = New DevExpress.XtraBars.BarButtonItem()
        Me.rbContactsPhones = New DevExpress.XtraBars.BarSubItem()
        Me.rbRptPhonebyCompany = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptPhonebyContact = New DevExpress.XtraBars.BarButtonItem()
        Me.rgGroupAddresses = New DevExpress.XtraBars.BarSubItem()
        Me.rbRptAddressCompany = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptAddressContact = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGroupAddresses = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEnvelopeMail = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEnvelopeRemittance = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rvSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.pageHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgLookup = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgCurrent = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFilters = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgDuplicate = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pageReports = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRptPhoneLists = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgRptAddresses = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgEnvelopes = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.colTitle2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOpenLink = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.dataSpecial = New DevExpress.XtraEditors.DataNavigator()
        Me.bsSpecial = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridSpecial = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModuleNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.dataLinks = New DevExpress.XtraEditors.DataNavigator()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.cboRating = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnEditLink = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemoveGroup = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddGroup = New DevExpress.XtraEditors.SimpleButton()
        Me.listGroups = New System.Windows.Forms.ListBox()
        Me.btnBillState = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBillCountry = New DevExpress.XtraEditors.TextEdit()
        Me.btnOpenAttachment = New DevExpress.XtraEditors.SimpleButton()
        Me.dataAttachments = New DevExpress.XtraEditors.DataNavigator()
        Me.bsAttachments = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAttachID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtBillZipCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtBillState = New DevExpress.XtraEditors.TextEdit()
        Me.txtBillCity = New DevExpress.XtraEditors.TextEdit()
        Me.txtBillAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtBillOrganization = New DevExpress.XtraEditors.TextEdit()
        Me.txtBillAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.groupRemittance = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblBillAddress1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillOrganization = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillAddress2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillCity = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillZip = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillState = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBillCountry = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupAttachments = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblAttachments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupContactRating = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.groupUserFields = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblUser1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tabGroups = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblGroupAssigments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.grpLinkedContacts = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltFaxNumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtAltFaxNumber = New DevExpress.XtraEditors.TextEdit()
        Me.bsAltContacts = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtMemo = New DevExpress.XtraEditors.MemoEdit()
        Me.btnAltEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAltContactTitle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEmailContact = New DevExpress.XtraEditors.SimpleButton()
        Me.btnContactTitle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectState = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOpenWebSite = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckReference = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAutoReference = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSetPrimary = New DevExpress.XtraEditors.SimpleButton()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAltMobile = New DevExpress.XtraEditors.TextEdit()
        Me.ckInactive = New DevExpress.XtraEditors.CheckEdit()
        Me.txtAltExtension = New DevExpress.XtraEditors.TextEdit()
        Me.txtAltBusinessPhone = New DevExpress.XtraEditors.TextEdit()
        Me.dataAltContacts = New DevExpress.XtraEditors.DataNavigator()
        Me.txtAltEmail = New DevExpress.XtraEditors.TextEdit()
        Me.AltName = New DevExpress.XtraEditors.TextEdit()
        Me.txtZipCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtCity = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.gridAlternatives = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltExt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltMobile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltFax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.cboContactType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtState = New DevExpress.XtraEditors.TextEdit()
        Me.dateEstablished = New DevExpress.XtraEditors.DateEdit()
        Me.txtFaxNumber = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtMobilePhone = New DevExpress.XtraEditors.TextEdit()
        Me.txtWebSite = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhoneExtension = New DevExpress.XtraEditors.TextEdit()
        Me.txtBusinessPhone = New DevExpress.XtraEditors.TextEdit()
        Me.txtContactName = New DevExpress.XtraEditors.TextEdit()
        Me.txtCompany = New DevExpress.XtraEditors.TextEdit()
        Me.txtReference = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.groupIdentification = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblReference = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblWebSite = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAccount = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDateEstablished = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblContactType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCompany = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblClassification = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupPrimaryContact = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblContactName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblContactTitle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBusinessPhone = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPhoneExtension = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblMobilePhone = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblContactMail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblFaxNumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupAlternative = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblAlternativeData = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblAltContactName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltContactTitle = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltMobile = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltBusinessPhone = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltExtension = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAltEmail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupAddress = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblAddress1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAddress2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRegion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCountry = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPostalCode = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCity = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grpMemo = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tabOptions = New DevExpress.XtraTab.XtraTabPage()
        Me.taSpecial = New Contacts.MCMainDataSetTableAdapters.SpecialTableAdapter()
        Me.taAltContacts = New Contacts.MCMainDataSetTableAdapters.AltContactsTableAdapter()
        Me.taAttachments = New Contacts.MCMainDataSetTableAdapters.AttachmentsTableAdapter()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.taRec_Links = New Contacts.MCMainDataSetTableAdapters.Rec_LinksTableAdapter()
        Me.TabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbPreviewRecord = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbPrintEnvelope = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbOpenDocuments = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbPrintList = New DevExpress.XtraNavBar.NavBarItem()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel()
        Me.mediumImages = New System.Windows.Forms.ImageList(Me.components)
        Me.cboAccount = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboContactTitle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboAltContactTitle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtUser1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser4 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser5 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser6 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser7 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser8 = New DevExpress.XtraEditors.ButtonEdit()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gridContacts = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.rbSearch = New DevExpress.XtraBars.BarButtonItem()
        Me.rgFind = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ckShowGrouping = New DevExpress.XtraEditors.CheckEdit()
        Me.colTitle3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridLinked = New DevExpress.XtraGrid.GridControl()
        Me.bsLinks = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCMainDataSet = New Contacts.MCMainDataSet()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLinkID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChildID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.rmPrintOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintContact = New DevExpress.XtraBars.BarButtonItem()
        Me.rbQuickPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rmSpecialFields = New DevExpress.XtraBars.BarSubItem()
        Me.rbSpecialFieldsCurrent = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSpecialFieldsList = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExit = New DevExpress.XtraBars.BarButtonItem()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBDeleteRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBPostChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBCancelChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbContactLookup = New DevExpress.XtraBars.BarButtonItem()
        Me.lblCurrentRecord = New DevExpress.XtraBars.BarStaticItem()
        Me.lblRecOFRec = New DevExpress.XtraBars.BarStaticItem()
        Me.rbModuleSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDocuments = New DevExpress.XtraBars.BarButtonItem()
        Me.rbContactNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.rmFilterOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbFilterVendors = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterContractors = New DevExpress.XtraBars.BarButtonItem()
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.btnManageClassification = New DevExpress.XtraEditors.SimpleButton()
        Me.cboClassification = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem12 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.rmGridOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.rbResetGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.rmHelp = New DevExpress.XtraBars.BarSubItem()
        Me.rbHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBrowseHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.bsContacts = New System.Windows.Forms.BindingSource(Me.components)
        Me.colContactCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFirst = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLast = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusinessPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExtension = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFaxNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobilePhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVoiceMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMemo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTemp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltTitle1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltPhone1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltEmail1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWebSite = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateEstablished = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillPostal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRating = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRatingNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.taContacts = New Contacts.MCMainDataSetTableAdapters.ContactsTableAdapter()
        Me.SuspendLayout()
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.bsContacts.DataMember = "Contacts"
        Me.bsContacts.DataSource = Me.MCMainDataSet
        Me.bsAttachments.DataMember = "Attachments"
        Me.bsAttachments.DataSource = Me.MCMainDataSet
        Me.bsAltContacts.DataMember = "AltContacts"
        Me.bsAltContacts.DataSource = Me.MCMainDataSet
        Me.bsLinks.DataMember = "Rec_Links"
        Me.bsLinks.DataSource = Me.MCMainDataSet
        Me.bsSpecial.DataMember = "Special"
        Me.bsSpecial.DataSource = Me.MCMainDataSet
        Me.GridView3.OptionsView.ColumnAutoWidth = False
        Me.gridContacts.MainView = Me.GridView3
        Me.gridContacts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridView3.GridControl = Me.gridContacts
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colContactCnt, Me.colReference, Me.colCompany, Me.colFirst, Me.colLast, Me.colContactTitle, Me.colAddress1, Me.colAddress2, Me.colCity, Me.colState, Me.colCountry, Me.colZip, Me.colAccount, Me.colBusinessPhone, Me.colExtension, Me.colFaxNumber, Me.colMobilePhone, Me.colVoiceMail, Me.colContactEmail, Me.colMemo, Me.colContactType, Me.colTemp, Me.colEditor, Me.colDescription2, Me.colAltName1, Me.colAltTitle1, Me.colAltPhone1, Me.colAltEmail1, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colWebSite, Me.colInActive, Me.colDateEstablished, Me.colContactName, Me.colBillCompany, Me.colBillAddress1, Me.colBillAddress2, Me.colBillCity, Me.colBillState, Me.colBillPostal, Me.colBillCountry, Me.colUser7, Me.colUser8, Me.colRating, Me.colRatingNotes, Me.colClassification, Me.colNotes})
        Me.colContactCnt.FieldName = "ContactCnt"
        Me.colContactCnt.Name = "colContactCnt"
        Me.colContactCnt.Caption = "ContactCnt"
        Me.colContactCnt.Visible = False
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.Caption = "Reference"
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 0
        Me.colCompany.FieldName = "Company"
        Me.colCompany.Name = "colCompany"
        Me.colCompany.Caption = "Company"
        Me.colCompany.Visible = True
        Me.colCompany.VisibleIndex = 1
        Me.colFirst.FieldName = "FirstName"
        Me.colFirst.Name = "colFirst"
        Me.colFirst.Caption = "First"
        Me.colFirst.Visible = True
        Me.colFirst.VisibleIndex = 2
        Me.colLast.FieldName = "LastName"
        Me.colLast.Name = "colLast"
        Me.colLast.Caption = "Last"
        Me.colLast.Visible = True
        Me.colLast.VisibleIndex = 3
        Me.colContactTitle.FieldName = "ContactTitle"
        Me.colContactTitle.Name = "colContactTitle"
        Me.colContactTitle.Caption = "ContactTitle"
        Me.colContactTitle.Visible = True
        Me.colContactTitle.VisibleIndex = 4
        Me.colAddress1.FieldName = "Address1"
        Me.colAddress1.Name = "colAddress1"
        Me.colAddress1.Caption = "Address1"
        Me.colAddress1.Visible = True
        Me.colAddress1.VisibleIndex = 5
        Me.colAddress2.FieldName = "Address2"
        Me.colAddress2.Name = "colAddress2"
        Me.colAddress2.Caption = "Address2"
        Me.colAddress2.Visible = True
        Me.colAddress2.VisibleIndex = 6
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.Caption = "City"
        Me.colCity.Visible = True
        Me.colCity.VisibleIndex = 7
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.Caption = "State"
        Me.colState.Visible = True
        Me.colState.VisibleIndex = 8
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        Me.colCountry.Caption = "Country"
        Me.colCountry.Visible = True
        Me.colCountry.VisibleIndex = 9
        Me.colZip.FieldName = "Zip"
        Me.colZip.Name = "colZip"
        Me.colZip.Caption = "Zip"
        Me.colZip.Visible = True
        Me.colZip.VisibleIndex = 10
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Caption = "Account"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 11
        Me.colBusinessPhone.FieldName = "BusinessPhone"
        Me.colBusinessPhone.Name = "colBusinessPhone"
        Me.colBusinessPhone.Caption = "BusinessPhone"
        Me.colBusinessPhone.Visible = True
        Me.colBusinessPhone.VisibleIndex = 12
        Me.colExtension.FieldName = "Extension"
        Me.colExtension.Name = "colExtension"
        Me.colExtension.Caption = "Extension"
        Me.colExtension.Visible = True
        Me.colExtension.VisibleIndex = 13
        Me.colFaxNumber.FieldName = "FaxNumber"
        Me.colFaxNumber.Name = "colFaxNumber"
        Me.colFaxNumber.Caption = "FaxNumber"
        Me.colFaxNumber.Visible = True
        Me.colFaxNumber.VisibleIndex = 14
        Me.colMobilePhone.FieldName = "MobilePhone"
        Me.colMobilePhone.Name = "colMobilePhone"
        Me.colMobilePhone.Caption = "MobilePhone"
        Me.colMobilePhone.Visible = True
        Me.colMobilePhone.VisibleIndex = 15
        Me.colVoiceMail.FieldName = "VoiceMail"
        Me.colVoiceMail.Name = "colVoiceMail"
        Me.colVoiceMail.Caption = "VoiceMail"
        Me.colVoiceMail.Visible = True
        Me.colVoiceMail.VisibleIndex = 16
        Me.colContactEmail.FieldName = "ContactEmail"
        Me.colContactEmail.Name = "colContactEmail"
        Me.colContactEmail.Caption = "ContactEmail"
        Me.colContactEmail.Visible = True
        Me.colContactEmail.VisibleIndex = 17
        Me.colMemo.FieldName = "recMemo"
        Me.colMemo.Name = "colMemo"
        Me.colMemo.Caption = "Memo"
        Me.colMemo.Visible = False
        Me.colContactType.FieldName = "ContactType"
        Me.colContactType.Name = "colContactType"
        Me.colContactType.Caption = "ContactType"
        Me.colContactType.Visible = True
        Me.colContactType.VisibleIndex = 18
        Me.colTemp.FieldName = "Temp"
        Me.colTemp.Name = "colTemp"
        Me.colTemp.Caption = "Temp"
        Me.colTemp.Visible = False
        Me.colEditor.FieldName = "Editor"
        Me.colEditor.Name = "colEditor"
        Me.colEditor.Caption = "Editor"
        Me.colEditor.Visible = False
        Me.colDescription2.FieldName = "Description"
        Me.colDescription2.Name = "colDescription2"
        Me.colDescription2.Caption = "Description"
        Me.colDescription2.Visible = True
        Me.colDescription2.VisibleIndex = 19
        Me.colAltName1.FieldName = "AltName"
        Me.colAltName1.Name = "colAltName1"
        Me.colAltName1.Caption = "AltName"
        Me.colAltName1.Visible = True
        Me.colAltName1.VisibleIndex = 20
        Me.colAltTitle1.FieldName = "AltTitle"
        Me.colAltTitle1.Name = "colAltTitle1"
        Me.colAltTitle1.Caption = "AltTitle"
        Me.colAltTitle1.Visible = True
        Me.colAltTitle1.VisibleIndex = 21
        Me.colAltPhone1.FieldName = "AltPhone"
        Me.colAltPhone1.Name = "colAltPhone1"
        Me.colAltPhone1.Caption = "AltPhone"
        Me.colAltPhone1.Visible = True
        Me.colAltPhone1.VisibleIndex = 22
        Me.colAltEmail1.FieldName = "AltEmail"
        Me.colAltEmail1.Name = "colAltEmail1"
        Me.colAltEmail1.Caption = "AltEmail"
        Me.colAltEmail1.Visible = True
        Me.colAltEmail1.VisibleIndex = 23
        Me.colUser1.FieldName = "User1"
        Me.colUser1.Name = "colUser1"
        Me.colUser1.Caption = "User1"
        Me.colUser1.Visible = True
        Me.colUser1.VisibleIndex = 24
        Me.colUser2.FieldName = "User2"
        Me.colUser2.Name = "colUser2"
        Me.colUser2.Caption = "User2"
        Me.colUser2.Visible = True
        Me.colUser2.VisibleIndex = 25
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        Me.colUser3.Caption = "User3"
        Me.colUser3.Visible = True
        Me.colUser3.VisibleIndex = 26
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        Me.colUser4.Caption = "User4"
        Me.colUser4.Visible = True
        Me.colUser4.VisibleIndex = 27
        Me.colUser5.FieldName = "User5"
        Me.colUser5.Name = "colUser5"
        Me.colUser5.Caption = "User5"
        Me.colUser5.Visible = True
        Me.colUser5.VisibleIndex = 28
        Me.colUser6.FieldName = "User6"
        Me.colUser6.Name = "colUser6"
        Me.colUser6.Caption = "User6"
        Me.colUser6.Visible = True
        Me.colUser6.VisibleIndex = 29
        Me.colWebSite.FieldName = "WebSite"
        Me.colWebSite.Name = "colWebSite"
        Me.colWebSite.Caption = "WebSite"
        Me.colWebSite.Visible = True
        Me.colWebSite.VisibleIndex = 30
        Me.colInActive.FieldName = "InActive"
        Me.colInActive.Name = "colInActive"
        Me.colInActive.Caption = "InActive"
        Me.colInActive.Visible = True
        Me.colInActive.VisibleIndex = 31
        Me.colDateEstablished.FieldName = "DateEstablished"
        Me.colDateEstablished.Name = "colDateEstablished"
        Me.colDateEstablished.Caption = "DateEstablished"
        Me.colDateEstablished.Visible = True
        Me.colDateEstablished.VisibleIndex = 32
        Me.colContactName.FieldName = "ContactName"
        Me.colContactName.Name = "colContactName"
        Me.colContactName.Caption = "ContactName"
        Me.colContactName.Visible = True
        Me.colContactName.VisibleIndex = 33
        Me.colBillCompany.FieldName = "BillCompany"
        Me.colBillCompany.Name = "colBillCompany"
        Me.colBillCompany.Caption = "BillCompany"
        Me.colBillCompany.Visible = True
        Me.colBillCompany.VisibleIndex = 34
        Me.colBillAddress1.FieldName = "BillAddress1"
        Me.colBillAddress1.Name = "colBillAddress1"
        Me.colBillAddress1.Caption = "BillAddress1"
        Me.colBillAddress1.Visible = True
        Me.colBillAddress1.VisibleIndex = 35
        Me.colBillAddress2.FieldName = "BillAddress2"
        Me.colBillAddress2.Name = "colBillAddress2"
        Me.colBillAddress2.Caption = "BillAddress2"
        Me.colBillAddress2.Visible = True
        Me.colBillAddress2.VisibleIndex = 36
        Me.colBillCity.FieldName = "BillCity"
        Me.colBillCity.Name = "colBillCity"
        Me.colBillCity.Caption = "BillCity"
        Me.colBillCity.Visible = True
        Me.colBillCity.VisibleIndex = 37
        Me.colBillState.FieldName = "BillState"
        Me.colBillState.Name = "colBillState"
        Me.colBillState.Caption = "BillState"
        Me.colBillState.Visible = True
        Me.colBillState.VisibleIndex = 38
        Me.colBillPostal.FieldName = "BillPostal"
        Me.colBillPostal.Name = "colBillPostal"
        Me.colBillPostal.Caption = "BillPostal"
        Me.colBillPostal.Visible = True
        Me.colBillPostal.VisibleIndex = 39
        Me.colBillCountry.FieldName = "BillCountry"
        Me.colBillCountry.Name = "colBillCountry"
        Me.colBillCountry.Caption = "BillCountry"
        Me.colBillCountry.Visible = True
        Me.colBillCountry.VisibleIndex = 40
        Me.colUser7.FieldName = "User7"
        Me.colUser7.Name = "colUser7"
        Me.colUser7.Caption = "User7"
        Me.colUser7.Visible = True
        Me.colUser7.VisibleIndex = 41
        Me.colUser8.FieldName = "User8"
        Me.colUser8.Name = "colUser8"
        Me.colUser8.Caption = "User8"
        Me.colUser8.Visible = True
        Me.colUser8.VisibleIndex = 42
        Me.colRating.FieldName = "Rating"
        Me.colRating.Name = "colRating"
        Me.colRating.Caption = "Rating"
        Me.colRating.Visible = True
        Me.colRating.VisibleIndex = 43
        Me.colRatingNotes.FieldName = "RatingNotes"
        Me.colRatingNotes.Name = "colRatingNotes"
        Me.colRatingNotes.Caption = "RatingNotes"
        Me.colRatingNotes.Visible = True
        Me.colRatingNotes.VisibleIndex = 44
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.Caption = "Classification"
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 45
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Caption = "Notes"
        Me.colNotes.Visible = False
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAttachID, Me.colParentID, Me.colModule, Me.colLink, Me.colAttType, Me.colDescription})
        Me.colAttachID.FieldName = "AttachCnt"
        Me.colAttachID.Caption = "AttachCnt"
        Me.colAttachID.Visible = False
        Me.colParentID.FieldName = "ParentID"
        Me.colParentID.Caption = "ParentID"
        Me.colParentID.Visible = False
        Me.colModule.FieldName = "ModuleNo"
        Me.colModule.Caption = "ModuleNo"
        Me.colModule.Visible = False
        Me.colLink.FieldName = "Path"
        Me.colLink.Caption = "Path"
        Me.colLink.Visible = True
        Me.colLink.VisibleIndex = 0
        Me.colAttType.FieldName = "AttType"
        Me.colAttType.Caption = "AttType"
        Me.colAttType.Visible = False
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Caption = "Description"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        Me.gridAlternatives.MainView = Me.GridView1
        Me.gridAlternatives.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.GridControl = Me.gridAlternatives
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colContactID1, Me.colAltName, Me.colAltTitle, Me.colAltEmail, Me.colAltPhone, Me.colAltExt, Me.colAltMobile, Me.colAltFax})
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Caption = "UniqueID"
        Me.colUniqueID.Visible = False
        Me.colContactID1.FieldName = "ContactID"
        Me.colContactID1.Caption = "ContactID"
        Me.colContactID1.Visible = False
        Me.colAltName.FieldName = "AltName"
        Me.colAltName.Caption = "AltName"
        Me.colAltName.Visible = True
        Me.colAltName.VisibleIndex = 0
        Me.colAltTitle.FieldName = "AltTitle"
        Me.colAltTitle.Caption = "AltTitle"
        Me.colAltTitle.Visible = True
        Me.colAltTitle.VisibleIndex = 1
        Me.colAltEmail.FieldName = "AltEmail"
        Me.colAltEmail.Caption = "AltEmail"
        Me.colAltEmail.Visible = True
        Me.colAltEmail.VisibleIndex = 2
        Me.colAltPhone.FieldName = "AltPhone"
        Me.colAltPhone.Caption = "AltPhone"
        Me.colAltPhone.Visible = True
        Me.colAltPhone.VisibleIndex = 3
        Me.colAltExt.FieldName = "AltExt"
        Me.colAltExt.Caption = "AltExt"
        Me.colAltExt.Visible = True
        Me.colAltExt.VisibleIndex = 4
        Me.colAltMobile.FieldName = "AltMobile"
        Me.colAltMobile.Caption = "AltMobile"
        Me.colAltMobile.Visible = True
        Me.colAltMobile.VisibleIndex = 5
        Me.colAltFax.FieldName = "AltFax"
        Me.colAltFax.Caption = "AltFax"
        Me.colAltFax.Visible = True
        Me.colAltFax.VisibleIndex = 6
        Me.gridLinked.MainView = Me.GridView4
        Me.gridLinked.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        Me.GridView4.GridControl = Me.gridLinked
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colLinkID, Me.colParentID1, Me.colChildID, Me.colDescription1})
        Me.colLinkID.FieldName = "LinkID"
        Me.colLinkID.Caption = "LinkID"
        Me.colLinkID.Visible = False
        Me.colParentID1.FieldName = "ParentID"
        Me.colParentID1.Caption = "ParentID"
        Me.colParentID1.Visible = False
        Me.colChildID.FieldName = "ChildID"
        Me.colChildID.Caption = "ChildID"
        Me.colChildID.Visible = False
        Me.colDescription1.FieldName = "Description"
        Me.colDescription1.Caption = "Description"
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 0
        Me.gridSpecial.MainView = Me.GridView5
        Me.gridSpecial.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        Me.GridView5.GridControl = Me.gridSpecial
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID1, Me.colParentUID, Me.colModuleNo, Me.colType, Me.colGroupName, Me.colTitle1, Me.colTitle2, Me.colTitle3, Me.colTitle4, Me.colTitle5, Me.colTitle6, Me.colTitle7, Me.colTitle8, Me.colTitle9, Me.colTitle10, Me.colField1, Me.colField2, Me.colField3, Me.colField4, Me.colField5, Me.colField6, Me.colField7, Me.colField8, Me.colField9, Me.colField10})
        Me.colUniqueID1.FieldName = "UniqueID"
        Me.colUniqueID1.Caption = "UniqueID"
        Me.colUniqueID1.Visible = False
        Me.colParentUID.FieldName = "ParentID"
        Me.colParentUID.Caption = "ParentID"
        Me.colParentUID.Visible = False
        Me.colModuleNo.FieldName = "ModuleNo"
        Me.colModuleNo.Caption = "ModuleNo"
        Me.colModuleNo.Visible = False
        Me.colType.FieldName = "Type"
        Me.colType.Caption = "Type"
        Me.colType.Visible = False
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Caption = "GroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        Me.colTitle1.FieldName = "Title1"
        Me.colTitle1.Caption = "Title1"
        Me.colTitle1.Visible = True
        Me.colTitle1.VisibleIndex = 1
        Me.colTitle2.FieldName = "Title2"
        Me.colTitle2.Caption = "Title2"
        Me.colTitle2.Visible = True
        Me.colTitle2.VisibleIndex = 2
        Me.colTitle3.FieldName = "Title3"
        Me.colTitle3.Caption = "Title3"
        Me.colTitle3.Visible = True
        Me.colTitle3.VisibleIndex = 3
        Me.colTitle4.FieldName = "Title4"
        Me.colTitle4.Caption = "Title4"
        Me.colTitle4.Visible = True
        Me.colTitle4.VisibleIndex = 4
        Me.colTitle5.FieldName = "Title5"
        Me.colTitle5.Caption = "Title5"
        Me.colTitle5.Visible = True
        Me.colTitle5.VisibleIndex = 5
        Me.colTitle6.FieldName = "Title6"
        Me.colTitle6.Caption = "Title6"
        Me.colTitle6.Visible = True
        Me.colTitle6.VisibleIndex = 6
        Me.colTitle7.FieldName = "Title7"
        Me.colTitle7.Caption = "Title7"
        Me.colTitle7.Visible = True
        Me.colTitle7.VisibleIndex = 7
        Me.colTitle8.FieldName = "Title8"
        Me.colTitle8.Caption = "Title8"
        Me.colTitle8.Visible = True
        Me.colTitle8.VisibleIndex = 8
        Me.colTitle9.FieldName = "Title9"
        Me.colTitle9.Caption = "Title9"
        Me.colTitle9.Visible = True
        Me.colTitle9.VisibleIndex = 9
        Me.colTitle10.FieldName = "Title10"
        Me.colTitle10.Caption = "Title10"
        Me.colTitle10.Visible = True
        Me.colTitle10.VisibleIndex = 10
        Me.colField1.FieldName = "Field1"
        Me.colField1.Caption = "Field1"
        Me.colField1.Visible = True
        Me.colField1.VisibleIndex = 11
        Me.colField2.FieldName = "Field2"
        Me.colField2.Caption = "Field2"
        Me.colField2.Visible = True
        Me.colField2.VisibleIndex = 12
        Me.colField3.FieldName = "Field3"
        Me.colField3.Caption = "Field3"
        Me.colField3.Visible = True
        Me.colField3.VisibleIndex = 13
        Me.colField4.FieldName = "Field4"
        Me.colField4.Caption = "Field4"
        Me.colField4.Visible = True
        Me.colField4.VisibleIndex = 14
        Me.colField5.FieldName = "Field5"
        Me.colField5.Caption = "Field5"
        Me.colField5.Visible = True
        Me.colField5.VisibleIndex = 15
        Me.colField6.FieldName = "Field6"
        Me.colField6.Caption = "Field6"
        Me.colField6.Visible = True
        Me.colField6.VisibleIndex = 16
        Me.colField7.FieldName = "Field7"
        Me.colField7.Caption = "Field7"
        Me.colField7.Visible = True
        Me.colField7.VisibleIndex = 17
        Me.colField8.FieldName = "Field8"
        Me.colField8.Caption = "Field8"
        Me.colField8.Visible = True
        Me.colField8.VisibleIndex = 18
        Me.colField9.FieldName = "Field9"
        Me.colField9.Caption = "Field9"
        Me.colField9.Visible = True
        Me.colField9.VisibleIndex = 19
        Me.colField10.FieldName = "Field10"
        Me.colField10.Caption = "Field10"
        Me.colField10.Visible = True
        Me.colField10.VisibleIndex = 20
        Me.dataAltContacts.DataSource = Me.bsAltContacts
        Me.dataAttachments.DataSource = Me.bsAttachments
        Me.dataLinks.DataSource = Me.bsLinks
        Me.dataSpecial.DataSource = Me.bsSpecial
        Me.cboContactType.Properties.Items.AddRange(New Object() {"Vendor", "Contractor", "General"})
        Me.txtUser1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnCheckReference.Text = "Check"
        Me.btnAutoReference.Text = "Auto"
        Me.btnAccount.Text = "..."
        Me.btnOpenWebSite.Text = "Open"
        Me.btnManageClassification.Text = "..."
        Me.btnContactTitle.Text = "..."
        Me.btnEmailContact.Text = "E-mail"
        Me.btnAltContactTitle.Text = "..."
        Me.btnAltEmail.Text = "E-mail"
        Me.btnSetPrimary.Text = "Set as Primary"
        Me.btnSelectState.Text = "..."
        Me.btnBillState.Text = "..."
        Me.btnAddGroup.Text = "Add Group"
        Me.btnRemoveGroup.Text = "Remove Group"
        Me.btnOpenLink.Text = "Open Linked Contact"
        Me.btnOpenAttachment.Text = "Open"
        Me.btnEditLink.Text = "Edit Link"
        Me.ckInactive.Text = "Inactive"
        Me.ckFilterRow.Text = "Show Filter Row"
        Me.ckShowGrouping.Text = "Show Grouping"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupIdentification, Me.groupPrimaryContact, Me.groupAddress, Me.groupRemittance, Me.groupAlternative, Me.groupContactRating, Me.grpMemo})
        Me.groupIdentification.Text = "Identification"
        Me.groupIdentification.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblReference, Me.LayoutControlItem1, Me.LayoutControlItem8, Me.lblCompany, Me.lblAccount, Me.LayoutControlItem9, Me.lblWebSite, Me.LayoutControlItem10, Me.lblDateEstablished, Me.lblContactType, Me.LayoutControlItem11, Me.lblClassification, Me.LayoutControlItem17, Me.EmptySpaceItem2, Me.EmptySpaceItem12})
        Me.lblReference.Control = Me.txtReference
        Me.lblReference.Text = "Reference"
        Me.lblReference.Location = New System.Drawing.Point(5, 5)
        Me.lblReference.Size = New System.Drawing.Size(350, 22)
        Me.txtReference.Location = New System.Drawing.Point(115, 5)
        Me.txtReference.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtReference)
        Me.LayoutControlItem1.Control = Me.btnCheckReference
        Me.LayoutControlItem1.Text = ""
        Me.LayoutControlItem1.TextVisible = False
        Me.LayoutControlItem1.Location = New System.Drawing.Point(5, 31)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(350, 22)
        Me.btnCheckReference.Location = New System.Drawing.Point(5, 31)
        Me.btnCheckReference.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnCheckReference)
        Me.LayoutControlItem8.Control = Me.btnAutoReference
        Me.LayoutControlItem8.Text = ""
        Me.LayoutControlItem8.TextVisible = False
        Me.LayoutControlItem8.Location = New System.Drawing.Point(5, 57)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(350, 22)
        Me.btnAutoReference.Location = New System.Drawing.Point(5, 57)
        Me.btnAutoReference.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnAutoReference)
        Me.lblCompany.Control = Me.txtCompany
        Me.lblCompany.Text = "Company"
        Me.lblCompany.Location = New System.Drawing.Point(5, 83)
        Me.lblCompany.Size = New System.Drawing.Size(350, 22)
        Me.txtCompany.Location = New System.Drawing.Point(115, 83)
        Me.txtCompany.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtCompany)
        Me.lblAccount.Control = Me.cboAccount
        Me.lblAccount.Text = "Account"
        Me.lblAccount.Location = New System.Drawing.Point(5, 109)
        Me.lblAccount.Size = New System.Drawing.Size(350, 22)
        Me.cboAccount.Location = New System.Drawing.Point(115, 109)
        Me.cboAccount.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.cboAccount)
        Me.LayoutControlItem9.Control = Me.btnAccount
        Me.LayoutControlItem9.Text = ""
        Me.LayoutControlItem9.TextVisible = False
        Me.LayoutControlItem9.Location = New System.Drawing.Point(5, 135)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(350, 22)
        Me.btnAccount.Location = New System.Drawing.Point(5, 135)
        Me.btnAccount.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnAccount)
        Me.lblWebSite.Control = Me.txtWebSite
        Me.lblWebSite.Text = "Web Site"
        Me.lblWebSite.Location = New System.Drawing.Point(5, 161)
        Me.lblWebSite.Size = New System.Drawing.Size(350, 22)
        Me.txtWebSite.Location = New System.Drawing.Point(115, 161)
        Me.txtWebSite.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtWebSite)
        Me.LayoutControlItem10.Control = Me.btnOpenWebSite
        Me.LayoutControlItem10.Text = ""
        Me.LayoutControlItem10.TextVisible = False
        Me.LayoutControlItem10.Location = New System.Drawing.Point(5, 187)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(350, 22)
        Me.btnOpenWebSite.Location = New System.Drawing.Point(5, 187)
        Me.btnOpenWebSite.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnOpenWebSite)
        Me.lblDateEstablished.Control = Me.dateEstablished
        Me.lblDateEstablished.Text = "Established"
        Me.lblDateEstablished.Location = New System.Drawing.Point(5, 213)
        Me.lblDateEstablished.Size = New System.Drawing.Size(350, 22)
        Me.dateEstablished.Location = New System.Drawing.Point(115, 213)
        Me.dateEstablished.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.dateEstablished)
        Me.lblContactType.Control = Me.cboContactType
        Me.lblContactType.Text = "Contact Type"
        Me.lblContactType.Location = New System.Drawing.Point(5, 239)
        Me.lblContactType.Size = New System.Drawing.Size(350, 22)
        Me.cboContactType.Location = New System.Drawing.Point(115, 239)
        Me.cboContactType.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.cboContactType)
        Me.LayoutControlItem11.Control = Me.ckInactive
        Me.LayoutControlItem11.Text = ""
        Me.LayoutControlItem11.TextVisible = False
        Me.LayoutControlItem11.Location = New System.Drawing.Point(5, 265)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(350, 22)
        Me.ckInactive.Location = New System.Drawing.Point(5, 265)
        Me.ckInactive.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.ckInactive)
        Me.lblClassification.Control = Me.cboClassification
        Me.lblClassification.Text = "Classification"
        Me.lblClassification.Location = New System.Drawing.Point(5, 291)
        Me.lblClassification.Size = New System.Drawing.Size(350, 22)
        Me.cboClassification.Location = New System.Drawing.Point(115, 291)
        Me.cboClassification.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.cboClassification)
        Me.LayoutControlItem17.Control = Me.btnManageClassification
        Me.LayoutControlItem17.Text = ""
        Me.LayoutControlItem17.TextVisible = False
        Me.LayoutControlItem17.Location = New System.Drawing.Point(5, 317)
        Me.LayoutControlItem17.Size = New System.Drawing.Size(350, 22)
        Me.btnManageClassification.Location = New System.Drawing.Point(5, 317)
        Me.btnManageClassification.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnManageClassification)
        Me.groupPrimaryContact.Text = "Primary Contact"
        Me.groupPrimaryContact.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblContactName, Me.lblContactTitle, Me.LayoutControlItem13, Me.lblBusinessPhone, Me.lblPhoneExtension, Me.lblMobilePhone, Me.lblContactMail, Me.LayoutControlItem14, Me.lblFaxNumber})
        Me.lblContactName.Control = Me.txtContactName
        Me.lblContactName.Text = "Contact Name"
        Me.lblContactName.Location = New System.Drawing.Point(5, 353)
        Me.lblContactName.Size = New System.Drawing.Size(350, 22)
        Me.txtContactName.Location = New System.Drawing.Point(115, 353)
        Me.txtContactName.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtContactName)
        Me.lblContactTitle.Control = Me.cboContactTitle
        Me.lblContactTitle.Text = "Title"
        Me.lblContactTitle.Location = New System.Drawing.Point(5, 379)
        Me.lblContactTitle.Size = New System.Drawing.Size(350, 22)
        Me.cboContactTitle.Location = New System.Drawing.Point(115, 379)
        Me.cboContactTitle.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.cboContactTitle)
        Me.LayoutControlItem13.Control = Me.btnContactTitle
        Me.LayoutControlItem13.Text = ""
        Me.LayoutControlItem13.TextVisible = False
        Me.LayoutControlItem13.Location = New System.Drawing.Point(5, 405)
        Me.LayoutControlItem13.Size = New System.Drawing.Size(350, 22)
        Me.btnContactTitle.Location = New System.Drawing.Point(5, 405)
        Me.btnContactTitle.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnContactTitle)
        Me.lblBusinessPhone.Control = Me.txtBusinessPhone
        Me.lblBusinessPhone.Text = "Business Phone"
        Me.lblBusinessPhone.Location = New System.Drawing.Point(5, 431)
        Me.lblBusinessPhone.Size = New System.Drawing.Size(350, 22)
        Me.txtBusinessPhone.Location = New System.Drawing.Point(115, 431)
        Me.txtBusinessPhone.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtBusinessPhone)
        Me.lblPhoneExtension.Control = Me.txtPhoneExtension
        Me.lblPhoneExtension.Text = "Extension"
        Me.lblPhoneExtension.Location = New System.Drawing.Point(5, 457)
        Me.lblPhoneExtension.Size = New System.Drawing.Size(350, 22)
        Me.txtPhoneExtension.Location = New System.Drawing.Point(115, 457)
        Me.txtPhoneExtension.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtPhoneExtension)
        Me.lblMobilePhone.Control = Me.txtMobilePhone
        Me.lblMobilePhone.Text = "Mobile Phone"
        Me.lblMobilePhone.Location = New System.Drawing.Point(5, 483)
        Me.lblMobilePhone.Size = New System.Drawing.Size(350, 22)
        Me.txtMobilePhone.Location = New System.Drawing.Point(115, 483)
        Me.txtMobilePhone.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtMobilePhone)
        Me.lblContactMail.Control = Me.txtEmail
        Me.lblContactMail.Text = "E-mail"
        Me.lblContactMail.Location = New System.Drawing.Point(5, 509)
        Me.lblContactMail.Size = New System.Drawing.Size(350, 22)
        Me.txtEmail.Location = New System.Drawing.Point(115, 509)
        Me.txtEmail.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtEmail)
        Me.LayoutControlItem14.Control = Me.btnEmailContact
        Me.LayoutControlItem14.Text = ""
        Me.LayoutControlItem14.TextVisible = False
        Me.LayoutControlItem14.Location = New System.Drawing.Point(5, 535)
        Me.LayoutControlItem14.Size = New System.Drawing.Size(350, 22)
        Me.btnEmailContact.Location = New System.Drawing.Point(5, 535)
        Me.btnEmailContact.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnEmailContact)
        Me.lblFaxNumber.Control = Me.txtFaxNumber
        Me.lblFaxNumber.Text = "Fax Number"
        Me.lblFaxNumber.Location = New System.Drawing.Point(365, 5)
        Me.lblFaxNumber.Size = New System.Drawing.Size(350, 22)
        Me.txtFaxNumber.Location = New System.Drawing.Point(475, 5)
        Me.txtFaxNumber.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtFaxNumber)
        Me.groupAddress.Text = "Address"
        Me.groupAddress.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblAddress1, Me.lblAddress2, Me.lblCity, Me.lblRegion, Me.LayoutControlItem12, Me.lblPostalCode, Me.lblCountry})
        Me.lblAddress1.Control = Me.txtAddress1
        Me.lblAddress1.Text = "Address 1"
        Me.lblAddress1.Location = New System.Drawing.Point(365, 41)
        Me.lblAddress1.Size = New System.Drawing.Size(350, 22)
        Me.txtAddress1.Location = New System.Drawing.Point(475, 41)
        Me.txtAddress1.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtAddress1)
        Me.lblAddress2.Control = Me.txtAddress2
        Me.lblAddress2.Text = "Address 2"
        Me.lblAddress2.Location = New System.Drawing.Point(365, 67)
        Me.lblAddress2.Size = New System.Drawing.Size(350, 22)
        Me.txtAddress2.Location = New System.Drawing.Point(475, 67)
        Me.txtAddress2.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtAddress2)
        Me.lblCity.Control = Me.txtCity
        Me.lblCity.Text = "City"
        Me.lblCity.Location = New System.Drawing.Point(365, 93)
        Me.lblCity.Size = New System.Drawing.Size(350, 22)
        Me.txtCity.Location = New System.Drawing.Point(475, 93)
        Me.txtCity.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtCity)
        Me.lblRegion.Control = Me.txtState
        Me.lblRegion.Text = "State"
        Me.lblRegion.Location = New System.Drawing.Point(365, 119)
        Me.lblRegion.Size = New System.Drawing.Size(350, 22)
        Me.txtState.Location = New System.Drawing.Point(475, 119)
        Me.txtState.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtState)
        Me.LayoutControlItem12.Control = Me.btnSelectState
        Me.LayoutControlItem12.Text = ""
        Me.LayoutControlItem12.TextVisible = False
        Me.LayoutControlItem12.Location = New System.Drawing.Point(365, 145)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(350, 22)
        Me.btnSelectState.Location = New System.Drawing.Point(365, 145)
        Me.btnSelectState.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnSelectState)
        Me.lblPostalCode.Control = Me.txtZipCode
        Me.lblPostalCode.Text = "Postal Code"
        Me.lblPostalCode.Location = New System.Drawing.Point(365, 171)
        Me.lblPostalCode.Size = New System.Drawing.Size(350, 22)
        Me.txtZipCode.Location = New System.Drawing.Point(475, 171)
        Me.txtZipCode.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtZipCode)
        Me.lblCountry.Control = Me.TextEdit1
        Me.lblCountry.Text = "Country"
        Me.lblCountry.Location = New System.Drawing.Point(365, 197)
        Me.lblCountry.Size = New System.Drawing.Size(350, 22)
        Me.TextEdit1.Location = New System.Drawing.Point(475, 197)
        Me.TextEdit1.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.TextEdit1)
        Me.groupRemittance.Text = "Remittance Address"
        Me.groupRemittance.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblBillOrganization, Me.lblBillAddress1, Me.lblBillAddress2, Me.lblBillCity, Me.lblBillState, Me.LayoutControlItem25, Me.lblBillZip, Me.lblBillCountry})
        Me.lblBillOrganization.Control = Me.txtBillOrganization
        Me.lblBillOrganization.Text = "Organization"
        Me.lblBillOrganization.Location = New System.Drawing.Point(365, 233)
        Me.lblBillOrganization.Size = New System.Drawing.Size(350, 22)
        Me.txtBillOrganization.Location = New System.Drawing.Point(475, 233)
        Me.txtBillOrganization.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtBillOrganization)
        Me.lblBillAddress1.Control = Me.txtBillAddress1
        Me.lblBillAddress1.Text = "Address 1"
        Me.lblBillAddress1.Location = New System.Drawing.Point(365, 259)
        Me.lblBillAddress1.Size = New System.Drawing.Size(350, 22)
        Me.txtBillAddress1.Location = New System.Drawing.Point(475, 259)
        Me.txtBillAddress1.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtBillAddress1)
        Me.lblBillAddress2.Control = Me.txtBillAddress2
        Me.lblBillAddress2.Text = "Address 2"
        Me.lblBillAddress2.Location = New System.Drawing.Point(365, 285)
        Me.lblBillAddress2.Size = New System.Drawing.Size(350, 22)
        Me.txtBillAddress2.Location = New System.Drawing.Point(475, 285)
        Me.txtBillAddress2.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtBillAddress2)
        Me.lblBillCity.Control = Me.txtBillCity
        Me.lblBillCity.Text = "City"
        Me.lblBillCity.Location = New System.Drawing.Point(365, 311)
        Me.lblBillCity.Size = New System.Drawing.Size(350, 22)
        Me.txtBillCity.Location = New System.Drawing.Point(475, 311)
        Me.txtBillCity.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtBillCity)
        Me.lblBillState.Control = Me.txtBillState
        Me.lblBillState.Text = "State"
        Me.lblBillState.Location = New System.Drawing.Point(365, 337)
        Me.lblBillState.Size = New System.Drawing.Size(350, 22)
        Me.txtBillState.Location = New System.Drawing.Point(475, 337)
        Me.txtBillState.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtBillState)
        Me.LayoutControlItem25.Control = Me.btnBillState
        Me.LayoutControlItem25.Text = ""
        Me.LayoutControlItem25.TextVisible = False
        Me.LayoutControlItem25.Location = New System.Drawing.Point(365, 363)
        Me.LayoutControlItem25.Size = New System.Drawing.Size(350, 22)
        Me.btnBillState.Location = New System.Drawing.Point(365, 363)
        Me.btnBillState.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnBillState)
        Me.lblBillZip.Control = Me.txtBillZipCode
        Me.lblBillZip.Text = "Postal Code"
        Me.lblBillZip.Location = New System.Drawing.Point(365, 389)
        Me.lblBillZip.Size = New System.Drawing.Size(350, 22)
        Me.txtBillZipCode.Location = New System.Drawing.Point(475, 389)
        Me.txtBillZipCode.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtBillZipCode)
        Me.lblBillCountry.Control = Me.txtBillCountry
        Me.lblBillCountry.Text = "Country"
        Me.lblBillCountry.Location = New System.Drawing.Point(365, 415)
        Me.lblBillCountry.Size = New System.Drawing.Size(350, 22)
        Me.txtBillCountry.Location = New System.Drawing.Point(475, 415)
        Me.txtBillCountry.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtBillCountry)
        Me.groupAlternative.Text = "Alternative Contacts"
        Me.groupAlternative.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblAlternativeData, Me.LayoutControlItem2, Me.lblAltContactName, Me.lblAltContactTitle, Me.LayoutControlItem7, Me.lblAltBusinessPhone, Me.lblAltExtension, Me.lblAltMobile, Me.lblAltEmail, Me.LayoutControlItem15, Me.lblAltFaxNumber, Me.LayoutControlItem16, Me.EmptySpaceItem1})
        Me.lblAlternativeData.Control = Me.gridAlternatives
        Me.lblAlternativeData.Text = ""
        Me.lblAlternativeData.TextVisible = False
        Me.lblAlternativeData.Location = New System.Drawing.Point(725, 5)
        Me.lblAlternativeData.Size = New System.Drawing.Size(350, 110)
        Me.gridAlternatives.Location = New System.Drawing.Point(725, 5)
        Me.gridAlternatives.Size = New System.Drawing.Size(340, 110)
        Me.LayoutControl1.Controls.Add(Me.gridAlternatives)
        Me.LayoutControlItem2.Control = Me.dataAltContacts
        Me.LayoutControlItem2.Text = ""
        Me.LayoutControlItem2.TextVisible = False
        Me.LayoutControlItem2.Location = New System.Drawing.Point(725, 119)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(350, 22)
        Me.dataAltContacts.Location = New System.Drawing.Point(725, 119)
        Me.dataAltContacts.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.dataAltContacts)
        Me.lblAltContactName.Control = Me.AltName
        Me.lblAltContactName.Text = "Contact Name"
        Me.lblAltContactName.Location = New System.Drawing.Point(725, 145)
        Me.lblAltContactName.Size = New System.Drawing.Size(350, 22)
        Me.AltName.Location = New System.Drawing.Point(835, 145)
        Me.AltName.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.AltName)
        Me.lblAltContactTitle.Control = Me.cboAltContactTitle
        Me.lblAltContactTitle.Text = "Title"
        Me.lblAltContactTitle.Location = New System.Drawing.Point(725, 171)
        Me.lblAltContactTitle.Size = New System.Drawing.Size(350, 22)
        Me.cboAltContactTitle.Location = New System.Drawing.Point(835, 171)
        Me.cboAltContactTitle.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.cboAltContactTitle)
        Me.LayoutControlItem7.Control = Me.btnAltContactTitle
        Me.LayoutControlItem7.Text = ""
        Me.LayoutControlItem7.TextVisible = False
        Me.LayoutControlItem7.Location = New System.Drawing.Point(725, 197)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(350, 22)
        Me.btnAltContactTitle.Location = New System.Drawing.Point(725, 197)
        Me.btnAltContactTitle.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnAltContactTitle)
        Me.lblAltBusinessPhone.Control = Me.txtAltBusinessPhone
        Me.lblAltBusinessPhone.Text = "Business Phone"
        Me.lblAltBusinessPhone.Location = New System.Drawing.Point(725, 223)
        Me.lblAltBusinessPhone.Size = New System.Drawing.Size(350, 22)
        Me.txtAltBusinessPhone.Location = New System.Drawing.Point(835, 223)
        Me.txtAltBusinessPhone.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtAltBusinessPhone)
        Me.lblAltExtension.Control = Me.txtAltExtension
        Me.lblAltExtension.Text = "Extension"
        Me.lblAltExtension.Location = New System.Drawing.Point(725, 249)
        Me.lblAltExtension.Size = New System.Drawing.Size(350, 22)
        Me.txtAltExtension.Location = New System.Drawing.Point(835, 249)
        Me.txtAltExtension.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtAltExtension)
        Me.lblAltMobile.Control = Me.txtAltMobile
        Me.lblAltMobile.Text = "Mobile Phone"
        Me.lblAltMobile.Location = New System.Drawing.Point(725, 275)
        Me.lblAltMobile.Size = New System.Drawing.Size(350, 22)
        Me.txtAltMobile.Location = New System.Drawing.Point(835, 275)
        Me.txtAltMobile.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtAltMobile)
        Me.lblAltEmail.Control = Me.txtAltEmail
        Me.lblAltEmail.Text = "E-mail"
        Me.lblAltEmail.Location = New System.Drawing.Point(725, 301)
        Me.lblAltEmail.Size = New System.Drawing.Size(350, 22)
        Me.txtAltEmail.Location = New System.Drawing.Point(835, 301)
        Me.txtAltEmail.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtAltEmail)
        Me.LayoutControlItem15.Control = Me.btnAltEmail
        Me.LayoutControlItem15.Text = ""
        Me.LayoutControlItem15.TextVisible = False
        Me.LayoutControlItem15.Location = New System.Drawing.Point(725, 327)
        Me.LayoutControlItem15.Size = New System.Drawing.Size(350, 22)
        Me.btnAltEmail.Location = New System.Drawing.Point(725, 327)
        Me.btnAltEmail.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnAltEmail)
        Me.lblAltFaxNumber.Control = Me.txtAltFaxNumber
        Me.lblAltFaxNumber.Text = "Fax Number"
        Me.lblAltFaxNumber.Location = New System.Drawing.Point(725, 353)
        Me.lblAltFaxNumber.Size = New System.Drawing.Size(350, 22)
        Me.txtAltFaxNumber.Location = New System.Drawing.Point(835, 353)
        Me.txtAltFaxNumber.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.txtAltFaxNumber)
        Me.LayoutControlItem16.Control = Me.btnSetPrimary
        Me.LayoutControlItem16.Text = ""
        Me.LayoutControlItem16.TextVisible = False
        Me.LayoutControlItem16.Location = New System.Drawing.Point(725, 379)
        Me.LayoutControlItem16.Size = New System.Drawing.Size(350, 22)
        Me.btnSetPrimary.Location = New System.Drawing.Point(725, 379)
        Me.btnSetPrimary.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl1.Controls.Add(Me.btnSetPrimary)
        Me.groupContactRating.Text = "Contact Rating"
        Me.groupContactRating.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem6, Me.EmptySpaceItem4})
        Me.LayoutControlItem3.Control = Me.cboRating
        Me.LayoutControlItem3.Text = "Rating"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(725, 415)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(350, 22)
        Me.cboRating.Location = New System.Drawing.Point(835, 415)
        Me.cboRating.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl1.Controls.Add(Me.cboRating)
        Me.LayoutControlItem6.Control = Me.MemoEdit1
        Me.LayoutControlItem6.Text = "Rating Notes"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(725, 441)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(350, 60)
        Me.MemoEdit1.Location = New System.Drawing.Point(835, 441)
        Me.MemoEdit1.Size = New System.Drawing.Size(230, 60)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.grpMemo.Text = "Memo"
        Me.grpMemo.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem28})
        Me.LayoutControlItem28.Control = Me.txtMemo
        Me.LayoutControlItem28.Text = ""
        Me.LayoutControlItem28.TextVisible = False
        Me.LayoutControlItem28.Location = New System.Drawing.Point(1085, 5)
        Me.LayoutControlItem28.Size = New System.Drawing.Size(350, 120)
        Me.txtMemo.Location = New System.Drawing.Point(1085, 5)
        Me.txtMemo.Size = New System.Drawing.Size(340, 120)
        Me.LayoutControl1.Controls.Add(Me.txtMemo)
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupUserFields, Me.tabGroups, Me.grpLinkedContacts, Me.groupAttachments})
        Me.groupUserFields.Text = "User Fields"
        Me.groupUserFields.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblUser1, Me.lblUser2, Me.lblUser3, Me.lblUser4, Me.lblUser5, Me.lblUser6, Me.lblUser7, Me.lblUser8, Me.EmptySpaceItem6, Me.LayoutControlItem30, Me.LayoutControlItem34})
        Me.lblUser1.Control = Me.txtUser1
        Me.lblUser1.Text = "User Field 1"
        Me.lblUser1.Location = New System.Drawing.Point(5, 5)
        Me.lblUser1.Size = New System.Drawing.Size(350, 22)
        Me.txtUser1.Location = New System.Drawing.Point(115, 5)
        Me.txtUser1.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl2.Controls.Add(Me.txtUser1)
        Me.lblUser2.Control = Me.txtUser2
        Me.lblUser2.Text = "User Field 2"
        Me.lblUser2.Location = New System.Drawing.Point(5, 31)
        Me.lblUser2.Size = New System.Drawing.Size(350, 22)
        Me.txtUser2.Location = New System.Drawing.Point(115, 31)
        Me.txtUser2.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl2.Controls.Add(Me.txtUser2)
        Me.lblUser3.Control = Me.txtUser3
        Me.lblUser3.Text = "User Field 3"
        Me.lblUser3.Location = New System.Drawing.Point(5, 57)
        Me.lblUser3.Size = New System.Drawing.Size(350, 22)
        Me.txtUser3.Location = New System.Drawing.Point(115, 57)
        Me.txtUser3.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl2.Controls.Add(Me.txtUser3)
        Me.lblUser4.Control = Me.txtUser4
        Me.lblUser4.Text = "User Field 4"
        Me.lblUser4.Location = New System.Drawing.Point(5, 83)
        Me.lblUser4.Size = New System.Drawing.Size(350, 22)
        Me.txtUser4.Location = New System.Drawing.Point(115, 83)
        Me.txtUser4.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl2.Controls.Add(Me.txtUser4)
        Me.lblUser5.Control = Me.txtUser5
        Me.lblUser5.Text = "User Field 5"
        Me.lblUser5.Location = New System.Drawing.Point(5, 109)
        Me.lblUser5.Size = New System.Drawing.Size(350, 22)
        Me.txtUser5.Location = New System.Drawing.Point(115, 109)
        Me.txtUser5.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl2.Controls.Add(Me.txtUser5)
        Me.lblUser6.Control = Me.txtUser6
        Me.lblUser6.Text = "User Field 6"
        Me.lblUser6.Location = New System.Drawing.Point(5, 135)
        Me.lblUser6.Size = New System.Drawing.Size(350, 22)
        Me.txtUser6.Location = New System.Drawing.Point(115, 135)
        Me.txtUser6.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl2.Controls.Add(Me.txtUser6)
        Me.lblUser7.Control = Me.txtUser7
        Me.lblUser7.Text = "User Field 7"
        Me.lblUser7.Location = New System.Drawing.Point(5, 161)
        Me.lblUser7.Size = New System.Drawing.Size(350, 22)
        Me.txtUser7.Location = New System.Drawing.Point(115, 161)
        Me.txtUser7.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl2.Controls.Add(Me.txtUser7)
        Me.lblUser8.Control = Me.txtUser8
        Me.lblUser8.Text = "User Field 8"
        Me.lblUser8.Location = New System.Drawing.Point(5, 187)
        Me.lblUser8.Size = New System.Drawing.Size(350, 22)
        Me.txtUser8.Location = New System.Drawing.Point(115, 187)
        Me.txtUser8.Size = New System.Drawing.Size(230, 22)
        Me.LayoutControl2.Controls.Add(Me.txtUser8)
        Me.LayoutControlItem30.Control = Me.gridSpecial
        Me.LayoutControlItem30.Text = "Special Fields"
        Me.LayoutControlItem30.Location = New System.Drawing.Point(5, 213)
        Me.LayoutControlItem30.Size = New System.Drawing.Size(350, 110)
        Me.gridSpecial.Location = New System.Drawing.Point(115, 213)
        Me.gridSpecial.Size = New System.Drawing.Size(230, 110)
        Me.LayoutControl2.Controls.Add(Me.gridSpecial)
        Me.LayoutControlItem34.Control = Me.dataSpecial
        Me.LayoutControlItem34.Text = ""
        Me.LayoutControlItem34.TextVisible = False
        Me.LayoutControlItem34.Location = New System.Drawing.Point(5, 327)
        Me.LayoutControlItem34.Size = New System.Drawing.Size(350, 22)
        Me.dataSpecial.Location = New System.Drawing.Point(5, 327)
        Me.dataSpecial.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl2.Controls.Add(Me.dataSpecial)
        Me.tabGroups.Text = "Groups"
        Me.tabGroups.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblGroupAssigments, Me.LayoutControlItem26, Me.LayoutControlItem27, Me.EmptySpaceItem7, Me.EmptySpaceItem8, Me.EmptySpaceItem9})
        Me.lblGroupAssigments.Control = Me.listGroups
        Me.lblGroupAssigments.Text = "Groups"
        Me.lblGroupAssigments.Location = New System.Drawing.Point(5, 363)
        Me.lblGroupAssigments.Size = New System.Drawing.Size(350, 100)
        Me.listGroups.Location = New System.Drawing.Point(115, 363)
        Me.listGroups.Size = New System.Drawing.Size(230, 100)
        Me.LayoutControl2.Controls.Add(Me.listGroups)
        Me.LayoutControlItem26.Control = Me.btnAddGroup
        Me.LayoutControlItem26.Text = ""
        Me.LayoutControlItem26.TextVisible = False
        Me.LayoutControlItem26.Location = New System.Drawing.Point(5, 467)
        Me.LayoutControlItem26.Size = New System.Drawing.Size(350, 22)
        Me.btnAddGroup.Location = New System.Drawing.Point(5, 467)
        Me.btnAddGroup.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl2.Controls.Add(Me.btnAddGroup)
        Me.LayoutControlItem27.Control = Me.btnRemoveGroup
        Me.LayoutControlItem27.Text = ""
        Me.LayoutControlItem27.TextVisible = False
        Me.LayoutControlItem27.Location = New System.Drawing.Point(5, 493)
        Me.LayoutControlItem27.Size = New System.Drawing.Size(350, 22)
        Me.btnRemoveGroup.Location = New System.Drawing.Point(5, 493)
        Me.btnRemoveGroup.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl2.Controls.Add(Me.btnRemoveGroup)
        Me.grpLinkedContacts.Text = "Linked Contacts"
        Me.grpLinkedContacts.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem32, Me.LayoutControlItem33, Me.LayoutControlItem29, Me.EmptySpaceItem5, Me.EmptySpaceItem10})
        Me.LayoutControlItem32.Control = Me.gridLinked
        Me.LayoutControlItem32.Text = ""
        Me.LayoutControlItem32.TextVisible = False
        Me.LayoutControlItem32.Location = New System.Drawing.Point(365, 5)
        Me.LayoutControlItem32.Size = New System.Drawing.Size(350, 130)
        Me.gridLinked.Location = New System.Drawing.Point(365, 5)
        Me.gridLinked.Size = New System.Drawing.Size(340, 130)
        Me.LayoutControl2.Controls.Add(Me.gridLinked)
        Me.LayoutControlItem33.Control = Me.dataLinks
        Me.LayoutControlItem33.Text = ""
        Me.LayoutControlItem33.TextVisible = False
        Me.LayoutControlItem33.Location = New System.Drawing.Point(365, 139)
        Me.LayoutControlItem33.Size = New System.Drawing.Size(350, 22)
        Me.dataLinks.Location = New System.Drawing.Point(365, 139)
        Me.dataLinks.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl2.Controls.Add(Me.dataLinks)
        Me.LayoutControlItem29.Control = Me.btnOpenLink
        Me.LayoutControlItem29.Text = ""
        Me.LayoutControlItem29.TextVisible = False
        Me.LayoutControlItem29.Location = New System.Drawing.Point(365, 165)
        Me.LayoutControlItem29.Size = New System.Drawing.Size(350, 22)
        Me.btnOpenLink.Location = New System.Drawing.Point(365, 165)
        Me.btnOpenLink.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl2.Controls.Add(Me.btnOpenLink)
        Me.groupAttachments.Text = "Attachments"
        Me.groupAttachments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblAttachments, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem31, Me.EmptySpaceItem3})
        Me.lblAttachments.Control = Me.GridControl1
        Me.lblAttachments.Text = ""
        Me.lblAttachments.TextVisible = False
        Me.lblAttachments.Location = New System.Drawing.Point(365, 201)
        Me.lblAttachments.Size = New System.Drawing.Size(350, 130)
        Me.GridControl1.Location = New System.Drawing.Point(365, 201)
        Me.GridControl1.Size = New System.Drawing.Size(340, 130)
        Me.LayoutControl2.Controls.Add(Me.GridControl1)
        Me.LayoutControlItem4.Control = Me.dataAttachments
        Me.LayoutControlItem4.Text = ""
        Me.LayoutControlItem4.TextVisible = False
        Me.LayoutControlItem4.Location = New System.Drawing.Point(365, 335)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(350, 22)
        Me.dataAttachments.Location = New System.Drawing.Point(365, 335)
        Me.dataAttachments.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl2.Controls.Add(Me.dataAttachments)
        Me.LayoutControlItem5.Control = Me.btnOpenAttachment
        Me.LayoutControlItem5.Text = ""
        Me.LayoutControlItem5.TextVisible = False
        Me.LayoutControlItem5.Location = New System.Drawing.Point(365, 361)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(350, 22)
        Me.btnOpenAttachment.Location = New System.Drawing.Point(365, 361)
        Me.btnOpenAttachment.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl2.Controls.Add(Me.btnOpenAttachment)
        Me.LayoutControlItem31.Control = Me.btnEditLink
        Me.LayoutControlItem31.Text = ""
        Me.LayoutControlItem31.TextVisible = False
        Me.LayoutControlItem31.Location = New System.Drawing.Point(365, 387)
        Me.LayoutControlItem31.Size = New System.Drawing.Size(350, 22)
        Me.btnEditLink.Location = New System.Drawing.Point(365, 387)
        Me.btnEditLink.Size = New System.Drawing.Size(340, 22)
        Me.LayoutControl2.Controls.Add(Me.btnEditLink)
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.SplitterPosition = 30
        Me.ckFilterRow.Location = New System.Drawing.Point(5, 4)
        Me.ckFilterRow.Size = New System.Drawing.Size(140, 20)
        Me.ckShowGrouping.Location = New System.Drawing.Point(160, 4)
        Me.ckShowGrouping.Size = New System.Drawing.Size(140, 20)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckFilterRow)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckShowGrouping)
        Me.gridContacts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gridContacts)
        Me.tabLookup.Text = "Lookup"
        Me.tabLookup.Controls.Add(Me.SplitContainerControl1)
        Me.tabDetails.Text = "Details"
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabOptions.Text = "Groups, Links and Attachments"
        Me.tabOptions.Controls.Add(Me.LayoutControl2)
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabOptions})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbFilterGeneral.Caption = "General"
        Me.rbFilterGeneral.Id = 1
        Me.rbFilterGeneral.Name = "rbFilterGeneral"
        Me.rbDefaultSort.Caption = "Default Sort"
        Me.rbDefaultSort.Id = 2
        Me.rbDefaultSort.Name = "rbDefaultSort"
        Me.rbCopyContact.Caption = "Copy Contact"
        Me.rbCopyContact.Id = 3
        Me.rbCopyContact.Name = "rbCopyContact"
        Me.rbPasteContact.Caption = "Paste Contact"
        Me.rbPasteContact.Id = 4
        Me.rbPasteContact.Name = "rbPasteContact"
        Me.rbGroupPhones.Caption = "Group Phone List"
        Me.rbGroupPhones.Id = 5
        Me.rbGroupPhones.Name = "rbGroupPhones"
        Me.rbContactsPhones.Caption = "Phone Lists"
        Me.rbContactsPhones.Id = 6
        Me.rbContactsPhones.Name = "rbContactsPhones"
        Me.rbRptPhonebyCompany.Caption = "By Company"
        Me.rbRptPhonebyCompany.Id = 7
        Me.rbRptPhonebyCompany.Name = "rbRptPhonebyCompany"
        Me.rbRptPhonebyContact.Caption = "By Contact"
        Me.rbRptPhonebyContact.Id = 8
        Me.rbRptPhonebyContact.Name = "rbRptPhonebyContact"
        Me.rgGroupAddresses.Caption = "Address Lists"
        Me.rgGroupAddresses.Id = 9
        Me.rgGroupAddresses.Name = "rgGroupAddresses"
        Me.rbRptAddressCompany.Caption = "By Company"
        Me.rbRptAddressCompany.Id = 10
        Me.rbRptAddressCompany.Name = "rbRptAddressCompany"
        Me.rbRptAddressContact.Caption = "By Contact"
        Me.rbRptAddressContact.Id = 11
        Me.rbRptAddressContact.Name = "rbRptAddressContact"
        Me.rbGroupAddresses.Caption = "Group Address List"
        Me.rbGroupAddresses.Id = 12
        Me.rbGroupAddresses.Name = "rbGroupAddresses"
        Me.rbEnvelopeMail.Caption = "Mailing Envelope"
        Me.rbEnvelopeMail.Id = 13
        Me.rbEnvelopeMail.Name = "rbEnvelopeMail"
        Me.rbEnvelopeRemittance.Caption = "Remittance Envelope"
        Me.rbEnvelopeRemittance.Id = 14
        Me.rbEnvelopeRemittance.Name = "rbEnvelopeRemittance"
        Me.rbAddNew.Caption = "Add New"
        Me.rbAddNew.Id = 15
        Me.rbAddNew.Name = "rbAddNew"
        Me.rvSaveChanges.Caption = "Save Changes"
        Me.rvSaveChanges.Id = 16
        Me.rvSaveChanges.Name = "rvSaveChanges"
        Me.rbSearch.Caption = "Find"
        Me.rbSearch.Id = 17
        Me.rbSearch.Name = "rbSearch"
        Me.rmPrintOptions.Caption = "Print Options"
        Me.rmPrintOptions.Id = 18
        Me.rmPrintOptions.Name = "rmPrintOptions"
        Me.rbPrintContact.Caption = "Print"
        Me.rbPrintContact.Id = 19
        Me.rbPrintContact.Name = "rbPrintContact"
        Me.rbQuickPrint.Caption = "Quick Print"
        Me.rbQuickPrint.Id = 20
        Me.rbQuickPrint.Name = "rbQuickPrint"
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Id = 21
        Me.rbPrintPreview.Name = "rbPrintPreview"
        Me.rmSpecialFields.Caption = "Special Fields"
        Me.rmSpecialFields.Id = 22
        Me.rmSpecialFields.Name = "rmSpecialFields"
        Me.rbSpecialFieldsCurrent.Caption = "Current Special Fields"
        Me.rbSpecialFieldsCurrent.Id = 23
        Me.rbSpecialFieldsCurrent.Name = "rbSpecialFieldsCurrent"
        Me.rbSpecialFieldsList.Caption = "Special Fields List"
        Me.rbSpecialFieldsList.Id = 24
        Me.rbSpecialFieldsList.Name = "rbSpecialFieldsList"
        Me.rbExit.Caption = "Exit"
        Me.rbExit.Id = 25
        Me.rbExit.Name = "rbExit"
        Me.rbDBMoveFirst.Caption = "First"
        Me.rbDBMoveFirst.Id = 26
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        Me.rbDBMovePrevious.Caption = "Previous"
        Me.rbDBMovePrevious.Id = 27
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        Me.rbDBMoveNext.Caption = "Next"
        Me.rbDBMoveNext.Id = 28
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        Me.rbDBMoveLast.Caption = "Last"
        Me.rbDBMoveLast.Id = 29
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        Me.rbDBAddNew.Caption = "Add"
        Me.rbDBAddNew.Id = 30
        Me.rbDBAddNew.Name = "rbDBAddNew"
        Me.rbDBDeleteRecord.Caption = "Delete"
        Me.rbDBDeleteRecord.Id = 31
        Me.rbDBDeleteRecord.Name = "rbDBDeleteRecord"
        Me.rbDBPostChanges.Caption = "Post Changes"
        Me.rbDBPostChanges.Id = 32
        Me.rbDBPostChanges.Name = "rbDBPostChanges"
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 33
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
        Me.rbContactLookup.Caption = "Contact Lookup"
        Me.rbContactLookup.Id = 34
        Me.rbContactLookup.Name = "rbContactLookup"
        Me.lblCurrentRecord.Caption = "No Current Record"
        Me.lblCurrentRecord.Id = 35
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblRecOFRec.Caption = "Record 0 of 0"
        Me.lblRecOFRec.Id = 36
        Me.lblRecOFRec.Name = "lblRecOFRec"
        Me.rbModuleSettings.Caption = "Module Settings"
        Me.rbModuleSettings.Id = 37
        Me.rbModuleSettings.Name = "rbModuleSettings"
        Me.rbDocuments.Caption = "Documents"
        Me.rbDocuments.Id = 38
        Me.rbDocuments.Name = "rbDocuments"
        Me.rbContactNotes.Caption = "Notes"
        Me.rbContactNotes.Id = 39
        Me.rbContactNotes.Name = "rbContactNotes"
        Me.rmFilterOptions.Caption = "Filter Options"
        Me.rmFilterOptions.Id = 40
        Me.rmFilterOptions.Name = "rmFilterOptions"
        Me.rbFilterVendors.Caption = "Vendors"
        Me.rbFilterVendors.Id = 41
        Me.rbFilterVendors.Name = "rbFilterVendors"
        Me.rbFilterContractors.Caption = "Contractors"
        Me.rbFilterContractors.Id = 42
        Me.rbFilterContractors.Name = "rbFilterContractors"
        Me.rmGridOptions.Caption = "Grid Options"
        Me.rmGridOptions.Id = 43
        Me.rmGridOptions.Name = "rmGridOptions"
        Me.rbPrintGrid.Caption = "Print Grid"
        Me.rbPrintGrid.Id = 44
        Me.rbPrintGrid.Name = "rbPrintGrid"
        Me.rbSaveGrid.Caption = "Save Grid Layout"
        Me.rbSaveGrid.Id = 45
        Me.rbSaveGrid.Name = "rbSaveGrid"
        Me.rbResetGrid.Caption = "Reset Grid Layout"
        Me.rbResetGrid.Id = 46
        Me.rbResetGrid.Name = "rbResetGrid"
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.Id = 47
        Me.rmHelp.Name = "rmHelp"
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.Id = 48
        Me.rbHelp.Name = "rbHelp"
        Me.rbBrowseHelp.Caption = "Browse Help Files"
        Me.rbBrowseHelp.Id = 49
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbFilterGeneral, Me.rbDefaultSort, Me.rbCopyContact, Me.rbPasteContact, Me.rbGroupPhones, Me.rbContactsPhones, Me.rbRptPhonebyCompany, Me.rbRptPhonebyContact, Me.rgGroupAddresses, Me.rbRptAddressCompany, Me.rbRptAddressContact, Me.rbGroupAddresses, Me.rbEnvelopeMail, Me.rbEnvelopeRemittance, Me.rbAddNew, Me.rvSaveChanges, Me.rbSearch, Me.rmPrintOptions, Me.rbPrintContact, Me.rbQuickPrint, Me.rbPrintPreview, Me.rmSpecialFields, Me.rbSpecialFieldsCurrent, Me.rbSpecialFieldsList, Me.rbExit, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDeleteRecord, Me.rbDBPostChanges, Me.rbDBCancelChanges, Me.rbContactLookup, Me.lblCurrentRecord, Me.lblRecOFRec, Me.rbModuleSettings, Me.rbDocuments, Me.rbContactNotes, Me.rmFilterOptions, Me.rbFilterVendors, Me.rbFilterContractors, Me.rmGridOptions, Me.rbPrintGrid, Me.rbSaveGrid, Me.rbResetGrid, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp})
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintContact), New DevExpress.XtraBars.LinkPersistInfo(Me.rbQuickPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmSpecialFields.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialFieldsCurrent), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialFieldsList)})
        Me.rmFilterOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbFilterVendors), New DevExpress.XtraBars.LinkPersistInfo(Me.rbFilterContractors), New DevExpress.XtraBars.LinkPersistInfo(Me.rbFilterGeneral)})
        Me.rmGridOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSaveGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.rbResetGrid)})
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rbContactsPhones.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptPhonebyCompany), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptPhonebyContact)})
        Me.rgGroupAddresses.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptAddressCompany), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptAddressContact)})
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrintOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmSpecialFields)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbModuleSettings)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmGridOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbExit)
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        Me.RibbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl1.ApplicationButtonText = "File"
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.rgRecords.Text = "Records"
        Me.rgRecords.ItemLinks.Add(Me.rbAddNew)
        Me.rgRecords.ItemLinks.Add(Me.rvSaveChanges)
        Me.rgRecords.ItemLinks.Add(Me.rbDBAddNew)
        Me.rgRecords.ItemLinks.Add(Me.rbDBDeleteRecord)
        Me.rgRecords.ItemLinks.Add(Me.rbDBPostChanges)
        Me.rgRecords.ItemLinks.Add(Me.rbDBCancelChanges)
        Me.rgLookup.Text = "Browse"
        Me.rgLookup.ItemLinks.Add(Me.rbDBMoveFirst)
        Me.rgLookup.ItemLinks.Add(Me.rbDBMovePrevious)
        Me.rgLookup.ItemLinks.Add(Me.rbDBMoveNext)
        Me.rgLookup.ItemLinks.Add(Me.rbDBMoveLast)
        Me.rgLookup.ItemLinks.Add(Me.rbContactLookup)
        Me.rgCurrent.Text = "Current Contact"
        Me.rgCurrent.ItemLinks.Add(Me.rmPrintOptions)
        Me.rgCurrent.ItemLinks.Add(Me.rbContactNotes)
        Me.rgCurrent.ItemLinks.Add(Me.rbDocuments)
        Me.rgCurrent.ItemLinks.Add(Me.rmSpecialFields)
        Me.rgFilters.Text = "Filters"
        Me.rgFilters.ItemLinks.Add(Me.rbDefaultSort)
        Me.rgFilters.ItemLinks.Add(Me.rmFilterOptions)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterGeneral)
        Me.rgDuplicate.Text = "Copy"
        Me.rgDuplicate.ItemLinks.Add(Me.rbCopyContact)
        Me.rgDuplicate.ItemLinks.Add(Me.rbPasteContact)
        Me.rgFind.Text = "Find"
        Me.rgFind.ItemLinks.Add(Me.rbSearch)
        Me.rgFind.ItemLinks.Add(Me.rmGridOptions)
        Me.rgExit.Text = "Exit"
        Me.rgExit.ItemLinks.Add(Me.rmHelp)
        Me.rgExit.ItemLinks.Add(Me.rbExit)
        Me.rgRptAddresses.Text = "Address Lists"
        Me.rgRptAddresses.ItemLinks.Add(Me.rgGroupAddresses)
        Me.rgRptAddresses.ItemLinks.Add(Me.rbGroupAddresses)
        Me.rgRptPhoneLists.Text = "Phone Lists"
        Me.rgRptPhoneLists.ItemLinks.Add(Me.rbContactsPhones)
        Me.rgRptPhoneLists.ItemLinks.Add(Me.rbGroupPhones)
        Me.rgEnvelopes.Text = "Envelopes"
        Me.rgEnvelopes.ItemLinks.Add(Me.rbEnvelopeMail)
        Me.rgEnvelopes.ItemLinks.Add(Me.rbEnvelopeRemittance)
        Me.pageHome.Text = "Home"
        Me.pageHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgLookup, Me.rgCurrent, Me.rgFilters, Me.rgDuplicate, Me.rgFind, Me.rgExit})
        Me.pageReports.Text = "Reports"
        Me.pageReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRptAddresses, Me.rgRptPhoneLists, Me.rgEnvelopes})
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageHome, Me.pageReports})
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecOFRec)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord)
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.nbPreviewRecord.Caption = "Preview Contact"
        Me.nbPrintEnvelope.Caption = "Print Envelope"
        Me.nbOpenDocuments.Caption = "Documents"
        Me.nbPrintList.Caption = "Contact List"
        Me.NavBarGroup1.Caption = "Contacts and Vendors"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPreviewRecord), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPrintEnvelope), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbOpenDocuments), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPrintList)})
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbPreviewRecord, Me.nbPrintEnvelope, Me.nbOpenDocuments, Me.nbPrintList})
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.Text = "Shortcuts"
        Me.DockPanel1.Size = New System.Drawing.Size(180, 500)
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.OpenFileDialog.FileName = ""
        Me.ClientSize = New System.Drawing.Size(1100, 720)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.gridContacts.DataSource = Me.bsContacts
        Me.GridControl1.DataSource = Me.bsAttachments
        Me.gridAlternatives.DataSource = Me.bsAltContacts
        Me.gridLinked.DataSource = Me.bsLinks
        Me.gridSpecial.DataSource = Me.bsSpecial
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Reference", True))
        Me.txtCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Company", True))
        Me.cboAccount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Account", True))
        Me.txtWebSite.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "WebSite", True))
        Me.dateEstablished.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsContacts, "DateEstablished", True))
        Me.cboClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Classification", True))
        Me.cboRating.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Rating", True))
        Me.MemoEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "RatingNotes", True))
        Me.ckInactive.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsContacts, "InActive", True))
        Me.txtContactName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "ContactName", True))
        Me.cboContactTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "ContactTitle", True))
        Me.txtBusinessPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BusinessPhone", True))
        Me.txtPhoneExtension.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Extension", True))
        Me.txtMobilePhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "MobilePhone", True))
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "ContactEmail", True))
        Me.txtFaxNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "FaxNumber", True))
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Address1", True))
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Address2", True))
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "City", True))
        Me.txtState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "State", True))
        Me.txtZipCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Zip", True))
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "Country", True))
        Me.txtBillOrganization.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillCompany", True))
        Me.txtBillAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillAddress1", True))
        Me.txtBillAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillAddress2", True))
        Me.txtBillCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillCity", True))
        Me.txtBillState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillState", True))
        Me.txtBillZipCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillPostal", True))
        Me.txtBillCountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "BillCountry", True))
        Me.txtMemo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "recMemo", True))
        Me.AltName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltName", True))
        Me.cboAltContactTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltTitle", True))
        Me.txtAltEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltEmail", True))
        Me.txtAltBusinessPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltPhone", True))
        Me.txtAltExtension.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltExt", True))
        Me.txtAltMobile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltMobile", True))
        Me.txtAltFaxNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAltContacts, "AltFax", True))
        Me.txtUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "User1", True))
        Me.txtUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "User2", True))
        Me.txtUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "User3", True))
        Me.txtUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "User4", True))
        Me.txtUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "User5", True))
        Me.txtUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "User6", True))
        Me.txtUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "User7", True))
        Me.txtUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsContacts, "User8", True))
        Me.cboContactType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsContacts, "ContactType", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, 2))
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Name = "frmMainContacts"
        Me.Text = "Contacts and Vendors"
        Me.ResumeLayout(False)
    End Sub

End Class
