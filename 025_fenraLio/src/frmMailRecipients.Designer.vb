<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMailRecipients
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMailRecipients))
        Me.colWebSite = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAltName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTemp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVoiceMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobilePhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFaxNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExtension = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusinessPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMemo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInActive1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ckFilterRowEmployees = New DevExpress.XtraEditors.CheckEdit()
        Me.ckEmployees = New DevExpress.XtraEditors.CheckEdit()
        Me.gridEmployees = New DevExpress.XtraGrid.GridControl()
        Me.bsEmployees = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCMainDataSet = New fenraLio.MCMainDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMechCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHomePhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPager = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCellPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZipCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmgContact = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmgPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMemo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHireDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRelation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCrew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSex = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaritalStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCharges = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInactive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResume = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRehire = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTermDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReason = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSecurity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOfficePhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOfficeExt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabEmployees = New DevExpress.XtraTab.XtraTabPage()
        Me.txtCC = New DevExpress.XtraEditors.TextEdit()
        Me.btnCC = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMailTo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.tabVendors = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ckFilterRowVendors = New DevExpress.XtraEditors.CheckEdit()
        Me.ckVendors = New DevExpress.XtraEditors.CheckEdit()
        Me.gridVendors = New DevExpress.XtraGrid.GridControl()
        Me.bsVendors = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colContactCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFirst = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLast = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateEstablished = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillPostal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser71 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser81 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRating = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRatingNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.txtMailTo = New DevExpress.XtraEditors.MemoEdit()
        Me.taEmployees = New fenraLio.MCMainDataSetTableAdapters.EmployeesTableAdapter()
        Me.taContacts = New fenraLio.MCMainDataSetTableAdapters.ContactsTableAdapter()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.ckFilterRowEmployees.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckEmployees.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEmployees.SuspendLayout()
        CType(Me.txtCC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabVendors.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.ckFilterRowVendors.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckVendors.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridVendors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVendors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.txtMailTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colWebSite
        '
        Me.colWebSite.FieldName = "WebSite"
        Me.colWebSite.Name = "colWebSite"
        Me.colWebSite.OptionsColumn.AllowEdit = False
        '
        'colUser51
        '
        Me.colUser51.FieldName = "User5"
        Me.colUser51.Name = "colUser51"
        Me.colUser51.OptionsColumn.AllowEdit = False
        '
        'colUser41
        '
        Me.colUser41.FieldName = "User4"
        Me.colUser41.Name = "colUser41"
        Me.colUser41.OptionsColumn.AllowEdit = False
        '
        'colUser31
        '
        Me.colUser31.FieldName = "User3"
        Me.colUser31.Name = "colUser31"
        Me.colUser31.OptionsColumn.AllowEdit = False
        '
        'colUser21
        '
        Me.colUser21.FieldName = "User2"
        Me.colUser21.Name = "colUser21"
        Me.colUser21.OptionsColumn.AllowEdit = False
        '
        'colUser11
        '
        Me.colUser11.FieldName = "User1"
        Me.colUser11.Name = "colUser11"
        Me.colUser11.OptionsColumn.AllowEdit = False
        '
        'colAltEmail
        '
        Me.colAltEmail.FieldName = "AltEmail"
        Me.colAltEmail.Name = "colAltEmail"
        Me.colAltEmail.OptionsColumn.AllowEdit = False
        '
        'colAltPhone
        '
        Me.colAltPhone.FieldName = "AltPhone"
        Me.colAltPhone.Name = "colAltPhone"
        Me.colAltPhone.OptionsColumn.AllowEdit = False
        '
        'colAltTitle
        '
        Me.colAltTitle.FieldName = "AltTitle"
        Me.colAltTitle.Name = "colAltTitle"
        Me.colAltTitle.OptionsColumn.AllowEdit = False
        '
        'colAltName
        '
        Me.colAltName.FieldName = "AltName"
        Me.colAltName.Name = "colAltName"
        Me.colAltName.OptionsColumn.AllowEdit = False
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        '
        'colEditor
        '
        Me.colEditor.FieldName = "Editor"
        Me.colEditor.Name = "colEditor"
        Me.colEditor.OptionsColumn.AllowEdit = False
        '
        'colTemp
        '
        Me.colTemp.FieldName = "Temp"
        Me.colTemp.Name = "colTemp"
        Me.colTemp.OptionsColumn.AllowEdit = False
        '
        'colUser61
        '
        Me.colUser61.FieldName = "User6"
        Me.colUser61.Name = "colUser61"
        Me.colUser61.OptionsColumn.AllowEdit = False
        '
        'colContactType
        '
        Me.colContactType.FieldName = "ContactType"
        Me.colContactType.Name = "colContactType"
        Me.colContactType.OptionsColumn.AllowEdit = False
        '
        'colContactEmail
        '
        Me.colContactEmail.FieldName = "ContactEmail"
        Me.colContactEmail.Name = "colContactEmail"
        Me.colContactEmail.OptionsColumn.AllowEdit = False
        Me.colContactEmail.Visible = True
        Me.colContactEmail.VisibleIndex = 3
        '
        'colVoiceMail
        '
        Me.colVoiceMail.FieldName = "VoiceMail"
        Me.colVoiceMail.Name = "colVoiceMail"
        Me.colVoiceMail.OptionsColumn.AllowEdit = False
        '
        'colMobilePhone
        '
        Me.colMobilePhone.FieldName = "MobilePhone"
        Me.colMobilePhone.Name = "colMobilePhone"
        Me.colMobilePhone.OptionsColumn.AllowEdit = False
        '
        'colFaxNumber
        '
        Me.colFaxNumber.FieldName = "FaxNumber"
        Me.colFaxNumber.Name = "colFaxNumber"
        Me.colFaxNumber.OptionsColumn.AllowEdit = False
        '
        'colExtension
        '
        Me.colExtension.FieldName = "Extension"
        Me.colExtension.Name = "colExtension"
        Me.colExtension.OptionsColumn.AllowEdit = False
        '
        'colBusinessPhone
        '
        Me.colBusinessPhone.FieldName = "BusinessPhone"
        Me.colBusinessPhone.Name = "colBusinessPhone"
        Me.colBusinessPhone.OptionsColumn.AllowEdit = False
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.OptionsColumn.AllowEdit = False
        '
        'colZip
        '
        Me.colZip.FieldName = "Zip"
        Me.colZip.Name = "colZip"
        Me.colZip.OptionsColumn.AllowEdit = False
        '
        'colCountry
        '
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        Me.colCountry.OptionsColumn.AllowEdit = False
        '
        'colState1
        '
        Me.colState1.FieldName = "State"
        Me.colState1.Name = "colState1"
        Me.colState1.OptionsColumn.AllowEdit = False
        '
        'colCity1
        '
        Me.colCity1.FieldName = "City"
        Me.colCity1.Name = "colCity1"
        Me.colCity1.OptionsColumn.AllowEdit = False
        '
        'colAddress21
        '
        Me.colAddress21.FieldName = "Address2"
        Me.colAddress21.Name = "colAddress21"
        Me.colAddress21.OptionsColumn.AllowEdit = False
        '
        'colMemo1
        '
        Me.colMemo1.FieldName = "Memo"
        Me.colMemo1.Name = "colMemo1"
        Me.colMemo1.OptionsColumn.AllowEdit = False
        '
        'colInActive1
        '
        Me.colInActive1.FieldName = "InActive"
        Me.colInActive1.Name = "colInActive1"
        Me.colInActive1.OptionsColumn.AllowEdit = False
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(30, 401)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 50
        Me.btnAccept.Text = "Accept"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32.png")
        Me.LargeImages.Images.SetKeyName(2, "Employees2_32.png")
        Me.LargeImages.Images.SetKeyName(3, "Employees_32.png")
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
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckFilterRowEmployees)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckEmployees)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.gridEmployees)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(567, 289)
        Me.SplitContainerControl1.SplitterPosition = 31
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'ckFilterRowEmployees
        '
        Me.ckFilterRowEmployees.Location = New System.Drawing.Point(242, 6)
        Me.ckFilterRowEmployees.Name = "ckFilterRowEmployees"
        Me.ckFilterRowEmployees.Properties.Caption = "Show Filter Row"
        Me.ckFilterRowEmployees.Size = New System.Drawing.Size(108, 15)
        Me.ckFilterRowEmployees.TabIndex = 54
        '
        'ckEmployees
        '
        Me.ckEmployees.EditValue = True
        Me.ckEmployees.Location = New System.Drawing.Point(33, 6)
        Me.ckEmployees.Name = "ckEmployees"
        Me.ckEmployees.Properties.Caption = "Active Employees Only"
        Me.ckEmployees.Size = New System.Drawing.Size(232, 15)
        Me.ckEmployees.TabIndex = 0
        '
        'gridEmployees
        '
        Me.gridEmployees.DataSource = Me.bsEmployees
        Me.gridEmployees.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridEmployees.Location = New System.Drawing.Point(0, 0)
        Me.gridEmployees.MainView = Me.GridView1
        Me.gridEmployees.Name = "gridEmployees"
        Me.gridEmployees.Size = New System.Drawing.Size(567, 252)
        Me.gridEmployees.TabIndex = 1
        Me.gridEmployees.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsEmployees
        '
        Me.bsEmployees.DataMember = "Employees"
        Me.bsEmployees.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMechCnt, Me.colName, Me.colTitle, Me.colHomePhone, Me.colPager, Me.colCellPhone, Me.colAddress1, Me.colAddress2, Me.colCity, Me.colState, Me.colZipCode, Me.colEmgContact, Me.colEmgPhone, Me.colMType, Me.colMemo, Me.colPicture, Me.colReference, Me.colHireDate, Me.colStatus, Me.colRelation, Me.colCrew, Me.colPayRate, Me.colDOB, Me.colSSNo, Me.colSex, Me.colMaritalStatus, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colJobClass, Me.colCharges, Me.colEMail, Me.colInactive, Me.colResume, Me.colRehire, Me.colTermDate, Me.colReason, Me.colSecurity, Me.colOfficePhone, Me.colOfficeExt})
        Me.GridView1.GridControl = Me.gridEmployees
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colName, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colMechCnt
        '
        Me.colMechCnt.FieldName = "MechCnt"
        Me.colMechCnt.Name = "colMechCnt"
        Me.colMechCnt.OptionsColumn.AllowEdit = False
        '
        'colName
        '
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.AllowEdit = False
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colTitle
        '
        Me.colTitle.Caption = "Job Title"
        Me.colTitle.FieldName = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.OptionsColumn.AllowEdit = False
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 2
        '
        'colHomePhone
        '
        Me.colHomePhone.FieldName = "HomePhone"
        Me.colHomePhone.Name = "colHomePhone"
        Me.colHomePhone.OptionsColumn.AllowEdit = False
        '
        'colPager
        '
        Me.colPager.FieldName = "Pager"
        Me.colPager.Name = "colPager"
        Me.colPager.OptionsColumn.AllowEdit = False
        '
        'colCellPhone
        '
        Me.colCellPhone.FieldName = "CellPhone"
        Me.colCellPhone.Name = "colCellPhone"
        Me.colCellPhone.OptionsColumn.AllowEdit = False
        '
        'colAddress1
        '
        Me.colAddress1.FieldName = "Address1"
        Me.colAddress1.Name = "colAddress1"
        Me.colAddress1.OptionsColumn.AllowEdit = False
        '
        'colAddress2
        '
        Me.colAddress2.FieldName = "Address2"
        Me.colAddress2.Name = "colAddress2"
        Me.colAddress2.OptionsColumn.AllowEdit = False
        '
        'colCity
        '
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.OptionsColumn.AllowEdit = False
        '
        'colState
        '
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.OptionsColumn.AllowEdit = False
        '
        'colZipCode
        '
        Me.colZipCode.FieldName = "ZipCode"
        Me.colZipCode.Name = "colZipCode"
        Me.colZipCode.OptionsColumn.AllowEdit = False
        '
        'colEmgContact
        '
        Me.colEmgContact.FieldName = "EmgContact"
        Me.colEmgContact.Name = "colEmgContact"
        Me.colEmgContact.OptionsColumn.AllowEdit = False
        '
        'colEmgPhone
        '
        Me.colEmgPhone.FieldName = "EmgPhone"
        Me.colEmgPhone.Name = "colEmgPhone"
        Me.colEmgPhone.OptionsColumn.AllowEdit = False
        '
        'colMType
        '
        Me.colMType.FieldName = "MType"
        Me.colMType.Name = "colMType"
        Me.colMType.OptionsColumn.AllowEdit = False
        '
        'colMemo
        '
        Me.colMemo.FieldName = "Memo"
        Me.colMemo.Name = "colMemo"
        Me.colMemo.OptionsColumn.AllowEdit = False
        '
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        Me.colPicture.OptionsColumn.AllowEdit = False
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        '
        'colHireDate
        '
        Me.colHireDate.FieldName = "HireDate"
        Me.colHireDate.Name = "colHireDate"
        Me.colHireDate.OptionsColumn.AllowEdit = False
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        '
        'colRelation
        '
        Me.colRelation.FieldName = "Relation"
        Me.colRelation.Name = "colRelation"
        Me.colRelation.OptionsColumn.AllowEdit = False
        '
        'colCrew
        '
        Me.colCrew.FieldName = "Crew"
        Me.colCrew.Name = "colCrew"
        Me.colCrew.OptionsColumn.AllowEdit = False
        '
        'colPayRate
        '
        Me.colPayRate.FieldName = "PayRate"
        Me.colPayRate.Name = "colPayRate"
        Me.colPayRate.OptionsColumn.AllowEdit = False
        '
        'colDOB
        '
        Me.colDOB.FieldName = "DOB"
        Me.colDOB.Name = "colDOB"
        Me.colDOB.OptionsColumn.AllowEdit = False
        '
        'colSSNo
        '
        Me.colSSNo.FieldName = "SSNo"
        Me.colSSNo.Name = "colSSNo"
        Me.colSSNo.OptionsColumn.AllowEdit = False
        '
        'colSex
        '
        Me.colSex.FieldName = "Sex"
        Me.colSex.Name = "colSex"
        Me.colSex.OptionsColumn.AllowEdit = False
        '
        'colMaritalStatus
        '
        Me.colMaritalStatus.FieldName = "MaritalStatus"
        Me.colMaritalStatus.Name = "colMaritalStatus"
        Me.colMaritalStatus.OptionsColumn.AllowEdit = False
        '
        'colUser1
        '
        Me.colUser1.FieldName = "User1"
        Me.colUser1.Name = "colUser1"
        Me.colUser1.OptionsColumn.AllowEdit = False
        '
        'colUser2
        '
        Me.colUser2.FieldName = "User2"
        Me.colUser2.Name = "colUser2"
        Me.colUser2.OptionsColumn.AllowEdit = False
        '
        'colUser3
        '
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        Me.colUser3.OptionsColumn.AllowEdit = False
        '
        'colUser4
        '
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        Me.colUser4.OptionsColumn.AllowEdit = False
        '
        'colUser5
        '
        Me.colUser5.FieldName = "User5"
        Me.colUser5.Name = "colUser5"
        Me.colUser5.OptionsColumn.AllowEdit = False
        '
        'colUser6
        '
        Me.colUser6.FieldName = "User6"
        Me.colUser6.Name = "colUser6"
        Me.colUser6.OptionsColumn.AllowEdit = False
        '
        'colUser7
        '
        Me.colUser7.FieldName = "User7"
        Me.colUser7.Name = "colUser7"
        Me.colUser7.OptionsColumn.AllowEdit = False
        '
        'colUser8
        '
        Me.colUser8.FieldName = "User8"
        Me.colUser8.Name = "colUser8"
        Me.colUser8.OptionsColumn.AllowEdit = False
        '
        'colJobClass
        '
        Me.colJobClass.FieldName = "JobClass"
        Me.colJobClass.Name = "colJobClass"
        Me.colJobClass.OptionsColumn.AllowEdit = False
        '
        'colCharges
        '
        Me.colCharges.FieldName = "Charges"
        Me.colCharges.Name = "colCharges"
        Me.colCharges.OptionsColumn.AllowEdit = False
        '
        'colEMail
        '
        Me.colEMail.FieldName = "EMail"
        Me.colEMail.Name = "colEMail"
        Me.colEMail.OptionsColumn.AllowEdit = False
        Me.colEMail.Visible = True
        Me.colEMail.VisibleIndex = 3
        '
        'colInactive
        '
        Me.colInactive.FieldName = "Inactive"
        Me.colInactive.Name = "colInactive"
        Me.colInactive.OptionsColumn.AllowEdit = False
        '
        'colResume
        '
        Me.colResume.FieldName = "Resume"
        Me.colResume.Name = "colResume"
        Me.colResume.OptionsColumn.AllowEdit = False
        '
        'colRehire
        '
        Me.colRehire.FieldName = "Rehire"
        Me.colRehire.Name = "colRehire"
        Me.colRehire.OptionsColumn.AllowEdit = False
        '
        'colTermDate
        '
        Me.colTermDate.FieldName = "TermDate"
        Me.colTermDate.Name = "colTermDate"
        Me.colTermDate.OptionsColumn.AllowEdit = False
        '
        'colReason
        '
        Me.colReason.FieldName = "Reason"
        Me.colReason.Name = "colReason"
        Me.colReason.OptionsColumn.AllowEdit = False
        '
        'colSecurity
        '
        Me.colSecurity.FieldName = "Security"
        Me.colSecurity.Name = "colSecurity"
        Me.colSecurity.OptionsColumn.AllowEdit = False
        '
        'colOfficePhone
        '
        Me.colOfficePhone.FieldName = "OfficePhone"
        Me.colOfficePhone.Name = "colOfficePhone"
        Me.colOfficePhone.OptionsColumn.AllowEdit = False
        '
        'colOfficeExt
        '
        Me.colOfficeExt.FieldName = "OfficeExt"
        Me.colOfficeExt.Name = "colOfficeExt"
        Me.colOfficeExt.OptionsColumn.AllowEdit = False
        '
        'tabEmployees
        '
        Me.tabEmployees.Controls.Add(Me.SplitContainerControl1)
        Me.tabEmployees.Name = "tabEmployees"
        Me.tabEmployees.Size = New System.Drawing.Size(567, 289)
        Me.tabEmployees.Text = "Employees"
        '
        'txtCC
        '
        Me.txtCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCC.Location = New System.Drawing.Point(116, 362)
        Me.txtCC.Name = "txtCC"
        Me.txtCC.Size = New System.Drawing.Size(461, 20)
        Me.txtCC.TabIndex = 49
        '
        'btnCC
        '
        Me.btnCC.Location = New System.Drawing.Point(18, 363)
        Me.btnCC.Name = "btnCC"
        Me.btnCC.Size = New System.Drawing.Size(93, 20)
        Me.btnCC.TabIndex = 48
        Me.btnCC.Text = "CC"
        '
        'btnMailTo
        '
        Me.btnMailTo.Location = New System.Drawing.Point(19, 337)
        Me.btnMailTo.Name = "btnMailTo"
        Me.btnMailTo.Size = New System.Drawing.Size(93, 20)
        Me.btnMailTo.TabIndex = 47
        Me.btnMailTo.Text = "Mail To"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(464, 401)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 51
        Me.btnCancel.Text = "Cancel"
        '
        'tabVendors
        '
        Me.tabVendors.Controls.Add(Me.SplitContainerControl2)
        Me.tabVendors.Name = "tabVendors"
        Me.tabVendors.Size = New System.Drawing.Size(567, 289)
        Me.tabVendors.Text = "Vendors/Contractors"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.ckFilterRowVendors)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.ckVendors)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.gridVendors)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(567, 289)
        Me.SplitContainerControl2.SplitterPosition = 31
        Me.SplitContainerControl2.TabIndex = 1
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'ckFilterRowVendors
        '
        Me.ckFilterRowVendors.Location = New System.Drawing.Point(230, 9)
        Me.ckFilterRowVendors.Name = "ckFilterRowVendors"
        Me.ckFilterRowVendors.Properties.Caption = "Show Filter Row"
        Me.ckFilterRowVendors.Size = New System.Drawing.Size(108, 15)
        Me.ckFilterRowVendors.TabIndex = 54
        '
        'ckVendors
        '
        Me.ckVendors.EditValue = True
        Me.ckVendors.Location = New System.Drawing.Point(25, 9)
        Me.ckVendors.Name = "ckVendors"
        Me.ckVendors.Properties.Caption = "Active Accounts Only"
        Me.ckVendors.Size = New System.Drawing.Size(199, 15)
        Me.ckVendors.TabIndex = 0
        '
        'gridVendors
        '
        Me.gridVendors.DataSource = Me.bsVendors
        Me.gridVendors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridVendors.Location = New System.Drawing.Point(0, 0)
        Me.gridVendors.MainView = Me.GridView2
        Me.gridVendors.Name = "gridVendors"
        Me.gridVendors.Size = New System.Drawing.Size(567, 252)
        Me.gridVendors.TabIndex = 1
        Me.gridVendors.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'bsVendors
        '
        Me.bsVendors.DataMember = "Contacts"
        Me.bsVendors.DataSource = Me.MCMainDataSet
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colContactCnt, Me.colReference1, Me.colCompany, Me.colFirst, Me.colLast, Me.colContactTitle, Me.colAddress11, Me.colAddress21, Me.colCity1, Me.colState1, Me.colCountry, Me.colZip, Me.colAccount, Me.colBusinessPhone, Me.colExtension, Me.colFaxNumber, Me.colMobilePhone, Me.colVoiceMail, Me.colContactEmail, Me.colMemo1, Me.colContactType, Me.colTemp, Me.colEditor, Me.colDescription, Me.colAltName, Me.colAltTitle, Me.colAltPhone, Me.colAltEmail, Me.colUser11, Me.colUser21, Me.colUser31, Me.colUser41, Me.colUser51, Me.colUser61, Me.colWebSite, Me.colInActive1, Me.colDateEstablished, Me.colContactName, Me.colBillCompany, Me.colBillAddress1, Me.colBillAddress2, Me.colBillCity, Me.colBillState, Me.colBillPostal, Me.colBillCountry, Me.colUser71, Me.colUser81, Me.colRating, Me.colRatingNotes, Me.colClassification, Me.colNotes})
        Me.GridView2.GridControl = Me.gridVendors
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colContactCnt
        '
        Me.colContactCnt.FieldName = "ContactCnt"
        Me.colContactCnt.Name = "colContactCnt"
        Me.colContactCnt.OptionsColumn.AllowEdit = False
        '
        'colReference1
        '
        Me.colReference1.FieldName = "Reference"
        Me.colReference1.Name = "colReference1"
        Me.colReference1.OptionsColumn.AllowEdit = False
        '
        'colCompany
        '
        Me.colCompany.FieldName = "Company"
        Me.colCompany.Name = "colCompany"
        Me.colCompany.OptionsColumn.AllowEdit = False
        Me.colCompany.Visible = True
        Me.colCompany.VisibleIndex = 0
        '
        'colFirst
        '
        Me.colFirst.FieldName = "First"
        Me.colFirst.Name = "colFirst"
        Me.colFirst.OptionsColumn.AllowEdit = False
        '
        'colLast
        '
        Me.colLast.FieldName = "Last"
        Me.colLast.Name = "colLast"
        Me.colLast.OptionsColumn.AllowEdit = False
        '
        'colContactTitle
        '
        Me.colContactTitle.FieldName = "ContactTitle"
        Me.colContactTitle.Name = "colContactTitle"
        Me.colContactTitle.OptionsColumn.AllowEdit = False
        Me.colContactTitle.Visible = True
        Me.colContactTitle.VisibleIndex = 2
        '
        'colAddress11
        '
        Me.colAddress11.FieldName = "Address1"
        Me.colAddress11.Name = "colAddress11"
        Me.colAddress11.OptionsColumn.AllowEdit = False
        '
        'colDateEstablished
        '
        Me.colDateEstablished.FieldName = "DateEstablished"
        Me.colDateEstablished.Name = "colDateEstablished"
        Me.colDateEstablished.OptionsColumn.AllowEdit = False
        '
        'colContactName
        '
        Me.colContactName.FieldName = "ContactName"
        Me.colContactName.Name = "colContactName"
        Me.colContactName.OptionsColumn.AllowEdit = False
        Me.colContactName.Visible = True
        Me.colContactName.VisibleIndex = 1
        '
        'colBillCompany
        '
        Me.colBillCompany.FieldName = "BillCompany"
        Me.colBillCompany.Name = "colBillCompany"
        Me.colBillCompany.OptionsColumn.AllowEdit = False
        '
        'colBillAddress1
        '
        Me.colBillAddress1.FieldName = "BillAddress1"
        Me.colBillAddress1.Name = "colBillAddress1"
        Me.colBillAddress1.OptionsColumn.AllowEdit = False
        '
        'colBillAddress2
        '
        Me.colBillAddress2.FieldName = "BillAddress2"
        Me.colBillAddress2.Name = "colBillAddress2"
        Me.colBillAddress2.OptionsColumn.AllowEdit = False
        '
        'colBillCity
        '
        Me.colBillCity.FieldName = "BillCity"
        Me.colBillCity.Name = "colBillCity"
        Me.colBillCity.OptionsColumn.AllowEdit = False
        '
        'colBillState
        '
        Me.colBillState.FieldName = "BillState"
        Me.colBillState.Name = "colBillState"
        Me.colBillState.OptionsColumn.AllowEdit = False
        '
        'colBillPostal
        '
        Me.colBillPostal.FieldName = "BillPostal"
        Me.colBillPostal.Name = "colBillPostal"
        Me.colBillPostal.OptionsColumn.AllowEdit = False
        '
        'colBillCountry
        '
        Me.colBillCountry.FieldName = "BillCountry"
        Me.colBillCountry.Name = "colBillCountry"
        Me.colBillCountry.OptionsColumn.AllowEdit = False
        '
        'colUser71
        '
        Me.colUser71.FieldName = "User7"
        Me.colUser71.Name = "colUser71"
        Me.colUser71.OptionsColumn.AllowEdit = False
        '
        'colUser81
        '
        Me.colUser81.FieldName = "User8"
        Me.colUser81.Name = "colUser81"
        Me.colUser81.OptionsColumn.AllowEdit = False
        '
        'colRating
        '
        Me.colRating.FieldName = "Rating"
        Me.colRating.Name = "colRating"
        Me.colRating.OptionsColumn.AllowEdit = False
        '
        'colRatingNotes
        '
        Me.colRatingNotes.FieldName = "RatingNotes"
        Me.colRatingNotes.Name = "colRatingNotes"
        Me.colRatingNotes.OptionsColumn.AllowEdit = False
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(13, 13)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabEmployees
        Me.TabControl1.Size = New System.Drawing.Size(573, 317)
        Me.TabControl1.TabIndex = 46
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabEmployees, Me.tabVendors})
        '
        'txtMailTo
        '
        Me.txtMailTo.Location = New System.Drawing.Point(116, 337)
        Me.txtMailTo.Name = "txtMailTo"
        Me.txtMailTo.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtMailTo.Size = New System.Drawing.Size(461, 20)
        Me.txtMailTo.TabIndex = 52
        Me.txtMailTo.UseOptimizedRendering = True
        '
        'taEmployees
        '
        Me.taEmployees.ClearBeforeFill = True
        '
        'taContacts
        '
        Me.taContacts.ClearBeforeFill = True
        '
        'frmMailRecipients
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(598, 447)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.txtCC)
        Me.Controls.Add(Me.btnCC)
        Me.Controls.Add(Me.btnMailTo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.txtMailTo)
        Me.Name = "frmMailRecipients"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mail Recipients"
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.ckFilterRowEmployees.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckEmployees.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEmployees.ResumeLayout(False)
        CType(Me.txtCC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabVendors.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.ckFilterRowVendors.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckVendors.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridVendors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVendors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.txtMailTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents colWebSite As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAltEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAltPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAltTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAltName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTemp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVoiceMail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMobilePhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFaxNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExtension As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBusinessPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMemo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInActive1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ckFilterRowEmployees As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckEmployees As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gridEmployees As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsEmployees As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMechCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHomePhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPager As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCellPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZipCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmgContact As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmgPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMemo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPicture As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHireDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRelation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCrew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaritalStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobClass As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCharges As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInactive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResume As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRehire As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTermDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReason As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSecurity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOfficePhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOfficeExt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabEmployees As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtCC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMailTo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabVendors As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ckFilterRowVendors As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckVendors As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gridVendors As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsVendors As System.Windows.Forms.BindingSource
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colContactCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirst As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLast As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateEstablished As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillPostal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRating As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRatingNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents txtMailTo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents MCMainDataSet As fenraLio.MCMainDataSet
    Friend WithEvents taEmployees As fenraLio.MCMainDataSetTableAdapters.EmployeesTableAdapter
    Friend WithEvents taContacts As fenraLio.MCMainDataSetTableAdapters.ContactsTableAdapter
End Class
