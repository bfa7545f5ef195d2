<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployeeLookup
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
        Dim ReferenceLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim CrewLabel As System.Windows.Forms.Label
        Dim MobilePhoneLabel As System.Windows.Forms.Label
        Dim OfficeExtLabel As System.Windows.Forms.Label
        Dim OfficePhoneLabel As System.Windows.Forms.Label
        Dim JobTitleLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployeeLookup))
        Me.TabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.gridEmployees = New DevExpress.XtraGrid.GridControl()
        Me.bsEmployees = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New MCMainDataSet
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEmployID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZipCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHomePhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOfficePhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOfficeExt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobilePhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCrew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsMechanic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInactive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHireDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmgContact = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmgPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmgRelation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReportsTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaritalStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReasonLeaving = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRehire = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResume = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSecurity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSex = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTermDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtReference = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.CrewTextBox = New System.Windows.Forms.TextBox()
        Me.MobilePhoneTextBox = New System.Windows.Forms.TextBox()
        Me.OfficeExtTextBox = New System.Windows.Forms.TextBox()
        Me.OfficePhoneTextBox = New System.Windows.Forms.TextBox()
        Me.JobTitleTextBox = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.components = New System.ComponentModel.Container()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.dataEmployees = New DevExpress.XtraEditors.DataNavigator()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.taEmployees = New MCMainDataSetTableAdapters.EmployeesTableAdapter()
        ReferenceLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        CrewLabel = New System.Windows.Forms.Label()
        MobilePhoneLabel = New System.Windows.Forms.Label()
        OfficeExtLabel = New System.Windows.Forms.Label()
        OfficePhoneLabel = New System.Windows.Forms.Label()
        JobTitleLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.gridEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReferenceLabel
        '
        ReferenceLabel.AutoSize = True
        ReferenceLabel.Location = New System.Drawing.Point(15, 108)
        ReferenceLabel.Name = "ReferenceLabel"
        ReferenceLabel.Size = New System.Drawing.Size(61, 13)
        ReferenceLabel.TabIndex = 8
        ReferenceLabel.Text = "Reference:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(18, 201)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 18
        EmailLabel.Text = "Email:"
        '
        'CrewLabel
        '
        CrewLabel.AutoSize = True
        CrewLabel.Location = New System.Drawing.Point(333, 76)
        CrewLabel.Name = "CrewLabel"
        CrewLabel.Size = New System.Drawing.Size(36, 13)
        CrewLabel.TabIndex = 5
        CrewLabel.Text = "Crew:"
        '
        'MobilePhoneLabel
        '
        MobilePhoneLabel.AutoSize = True
        MobilePhoneLabel.Location = New System.Drawing.Point(18, 171)
        MobilePhoneLabel.Name = "MobilePhoneLabel"
        MobilePhoneLabel.Size = New System.Drawing.Size(74, 13)
        MobilePhoneLabel.TabIndex = 16
        MobilePhoneLabel.Text = "Mobile Phone:"
        '
        'OfficeExtLabel
        '
        OfficeExtLabel.AutoSize = True
        OfficeExtLabel.Location = New System.Drawing.Point(333, 137)
        OfficeExtLabel.Name = "OfficeExtLabel"
        OfficeExtLabel.Size = New System.Drawing.Size(59, 13)
        OfficeExtLabel.TabIndex = 14
        OfficeExtLabel.Text = "Office Ext:"
        '
        'OfficePhoneLabel
        '
        OfficePhoneLabel.AutoSize = True
        OfficePhoneLabel.Location = New System.Drawing.Point(15, 137)
        OfficePhoneLabel.Name = "OfficePhoneLabel"
        OfficePhoneLabel.Size = New System.Drawing.Size(73, 13)
        OfficePhoneLabel.TabIndex = 12
        OfficePhoneLabel.Text = "Office Phone:"
        '
        'JobTitleLabel
        '
        JobTitleLabel.AutoSize = True
        JobTitleLabel.Location = New System.Drawing.Point(15, 76)
        JobTitleLabel.Name = "JobTitleLabel"
        JobTitleLabel.Size = New System.Drawing.Size(51, 13)
        JobTitleLabel.TabIndex = 2
        JobTitleLabel.Text = "Job Title:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(15, 44)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 0
        NameLabel.Text = "Name:"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(4, 45)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabLookup
        Me.TabControl1.Size = New System.Drawing.Size(588, 382)
        Me.TabControl1.TabIndex = 19
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.gridEmployees)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(582, 354)
        Me.tabLookup.Text = "Lookup"
        '
        'gridEmployees
        '
        Me.gridEmployees.DataSource = Me.bsEmployees
        Me.gridEmployees.Location = New System.Drawing.Point(13, 14)
        Me.gridEmployees.MainView = Me.GridView1
        Me.gridEmployees.Name = "gridEmployees"
        Me.gridEmployees.Size = New System.Drawing.Size(557, 327)
        Me.gridEmployees.TabIndex = 0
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEmployID, Me.colName, Me.colReference, Me.colJobTitle, Me.colAddress1, Me.colAddress2, Me.colCity, Me.colState, Me.colZipCode, Me.colHomePhone, Me.colOfficePhone, Me.colOfficeExt, Me.colMobilePhone, Me.colEmail, Me.colCrew, Me.colPayRate, Me.colIsMechanic, Me.colInactive, Me.colHireDate, Me.colEmgContact, Me.colEmgPhone, Me.colEmgRelation, Me.colCountry, Me.colReportsTo, Me.colMaritalStatus, Me.colNotes, Me.colReasonLeaving, Me.colRehire, Me.colResume, Me.colSecurity, Me.colSex, Me.colDOB, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colPicture, Me.colSSNo, Me.colTermDate})
        Me.GridView1.GridControl = Me.gridEmployees
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colJobTitle, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colEmployID
        '
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        '
        'colName
        '
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        '
        'colJobTitle
        '
        Me.colJobTitle.FieldName = "JobTitle"
        Me.colJobTitle.Name = "colJobTitle"
        Me.colJobTitle.Visible = True
        Me.colJobTitle.VisibleIndex = 2
        '
        'colAddress1
        '
        Me.colAddress1.FieldName = "Address1"
        Me.colAddress1.Name = "colAddress1"
        '
        'colAddress2
        '
        Me.colAddress2.FieldName = "Address2"
        Me.colAddress2.Name = "colAddress2"
        '
        'colCity
        '
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        '
        'colState
        '
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        '
        'colZipCode
        '
        Me.colZipCode.FieldName = "ZipCode"
        Me.colZipCode.Name = "colZipCode"
        '
        'colHomePhone
        '
        Me.colHomePhone.FieldName = "HomePhone"
        Me.colHomePhone.Name = "colHomePhone"
        '
        'colOfficePhone
        '
        Me.colOfficePhone.FieldName = "OfficePhone"
        Me.colOfficePhone.Name = "colOfficePhone"
        '
        'colOfficeExt
        '
        Me.colOfficeExt.FieldName = "OfficeExt"
        Me.colOfficeExt.Name = "colOfficeExt"
        '
        'colMobilePhone
        '
        Me.colMobilePhone.FieldName = "MobilePhone"
        Me.colMobilePhone.Name = "colMobilePhone"
        '
        'colEmail
        '
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Visible = True
        Me.colEmail.VisibleIndex = 2
        '
        'colCrew
        '
        Me.colCrew.FieldName = "Crew"
        Me.colCrew.Name = "colCrew"
        Me.colCrew.Visible = True
        Me.colCrew.VisibleIndex = 3
        '
        'colPayRate
        '
        Me.colPayRate.FieldName = "PayRate"
        Me.colPayRate.Name = "colPayRate"
        '
        'colIsMechanic
        '
        Me.colIsMechanic.FieldName = "IsMechanic"
        Me.colIsMechanic.Name = "colIsMechanic"
        '
        'colInactive
        '
        Me.colInactive.FieldName = "Inactive"
        Me.colInactive.Name = "colInactive"
        '
        'colHireDate
        '
        Me.colHireDate.FieldName = "HireDate"
        Me.colHireDate.Name = "colHireDate"
        '
        'colEmgContact
        '
        Me.colEmgContact.FieldName = "EmgContact"
        Me.colEmgContact.Name = "colEmgContact"
        '
        'colEmgPhone
        '
        Me.colEmgPhone.FieldName = "EmgPhone"
        Me.colEmgPhone.Name = "colEmgPhone"
        '
        'colEmgRelation
        '
        Me.colEmgRelation.FieldName = "EmgRelation"
        Me.colEmgRelation.Name = "colEmgRelation"
        '
        'colCountry
        '
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        '
        'colReportsTo
        '
        Me.colReportsTo.FieldName = "ReportsTo"
        Me.colReportsTo.Name = "colReportsTo"
        '
        'colMaritalStatus
        '
        Me.colMaritalStatus.FieldName = "MaritalStatus"
        Me.colMaritalStatus.Name = "colMaritalStatus"
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        '
        'colReasonLeaving
        '
        Me.colReasonLeaving.FieldName = "ReasonLeaving"
        Me.colReasonLeaving.Name = "colReasonLeaving"
        '
        'colRehire
        '
        Me.colRehire.FieldName = "Rehire"
        Me.colRehire.Name = "colRehire"
        '
        'colResume
        '
        Me.colResume.FieldName = "Resume"
        Me.colResume.Name = "colResume"
        '
        'colSecurity
        '
        Me.colSecurity.FieldName = "Security"
        Me.colSecurity.Name = "colSecurity"
        '
        'colSex
        '
        Me.colSex.FieldName = "Sex"
        Me.colSex.Name = "colSex"
        '
        'colDOB
        '
        Me.colDOB.FieldName = "DOB"
        Me.colDOB.Name = "colDOB"
        '
        'colUser1
        '
        Me.colUser1.FieldName = "User1"
        Me.colUser1.Name = "colUser1"
        '
        'colUser2
        '
        Me.colUser2.FieldName = "User2"
        Me.colUser2.Name = "colUser2"
        '
        'colUser3
        '
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        '
        'colUser4
        '
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        '
        'colUser5
        '
        Me.colUser5.FieldName = "User5"
        Me.colUser5.Name = "colUser5"
        '
        'colUser6
        '
        Me.colUser6.FieldName = "User6"
        Me.colUser6.Name = "colUser6"
        '
        'colUser7
        '
        Me.colUser7.FieldName = "User7"
        Me.colUser7.Name = "colUser7"
        '
        'colUser8
        '
        Me.colUser8.FieldName = "User8"
        Me.colUser8.Name = "colUser8"
        '
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        '
        'colSSNo
        '
        Me.colSSNo.FieldName = "SSNo"
        Me.colSSNo.Name = "colSSNo"
        '
        'colTermDate
        '
        Me.colTermDate.FieldName = "TermDate"
        Me.colTermDate.Name = "colTermDate"
        '
        'tabDetails
        '
        Me.tabDetails.AutoScroll = True
        Me.tabDetails.Controls.Add(Me.GroupControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(582, 354)
        Me.tabDetails.Text = "Details"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(ReferenceLabel)
        Me.GroupControl1.Controls.Add(Me.txtReference)
        Me.GroupControl1.Controls.Add(EmailLabel)
        Me.GroupControl1.Controls.Add(Me.EmailTextBox)
        Me.GroupControl1.Controls.Add(CrewLabel)
        Me.GroupControl1.Controls.Add(Me.CrewTextBox)
        Me.GroupControl1.Controls.Add(MobilePhoneLabel)
        Me.GroupControl1.Controls.Add(Me.MobilePhoneTextBox)
        Me.GroupControl1.Controls.Add(OfficeExtLabel)
        Me.GroupControl1.Controls.Add(Me.OfficeExtTextBox)
        Me.GroupControl1.Controls.Add(OfficePhoneLabel)
        Me.GroupControl1.Controls.Add(Me.OfficePhoneTextBox)
        Me.GroupControl1.Controls.Add(JobTitleLabel)
        Me.GroupControl1.Controls.Add(Me.JobTitleTextBox)
        Me.GroupControl1.Controls.Add(NameLabel)
        Me.GroupControl1.Controls.Add(Me.txtName)
        Me.GroupControl1.Location = New System.Drawing.Point(11, 40)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(557, 263)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Employee Details"
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(102, 103)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.ReadOnly = True
        Me.txtReference.Size = New System.Drawing.Size(114, 21)
        Me.txtReference.TabIndex = 9
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(102, 196)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.ReadOnly = True
        Me.EmailTextBox.Size = New System.Drawing.Size(167, 21)
        Me.EmailTextBox.TabIndex = 19
        '
        'CrewTextBox
        '
        Me.CrewTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Crew", True))
        Me.CrewTextBox.Location = New System.Drawing.Point(393, 71)
        Me.CrewTextBox.Name = "CrewTextBox"
        Me.CrewTextBox.ReadOnly = True
        Me.CrewTextBox.Size = New System.Drawing.Size(100, 21)
        Me.CrewTextBox.TabIndex = 6
        '
        'MobilePhoneTextBox
        '
        Me.MobilePhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "MobilePhone", True))
        Me.MobilePhoneTextBox.Location = New System.Drawing.Point(102, 166)
        Me.MobilePhoneTextBox.Name = "MobilePhoneTextBox"
        Me.MobilePhoneTextBox.ReadOnly = True
        Me.MobilePhoneTextBox.Size = New System.Drawing.Size(167, 21)
        Me.MobilePhoneTextBox.TabIndex = 17
        '
        'OfficeExtTextBox
        '
        Me.OfficeExtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "OfficeExt", True))
        Me.OfficeExtTextBox.Location = New System.Drawing.Point(393, 132)
        Me.OfficeExtTextBox.Name = "OfficeExtTextBox"
        Me.OfficeExtTextBox.ReadOnly = True
        Me.OfficeExtTextBox.Size = New System.Drawing.Size(100, 21)
        Me.OfficeExtTextBox.TabIndex = 15
        '
        'OfficePhoneTextBox
        '
        Me.OfficePhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "OfficePhone", True))
        Me.OfficePhoneTextBox.Location = New System.Drawing.Point(102, 132)
        Me.OfficePhoneTextBox.Name = "OfficePhoneTextBox"
        Me.OfficePhoneTextBox.ReadOnly = True
        Me.OfficePhoneTextBox.Size = New System.Drawing.Size(167, 21)
        Me.OfficePhoneTextBox.TabIndex = 13
        '
        'JobTitleTextBox
        '
        Me.JobTitleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "JobTitle", True))
        Me.JobTitleTextBox.Location = New System.Drawing.Point(102, 71)
        Me.JobTitleTextBox.Name = "JobTitleTextBox"
        Me.JobTitleTextBox.ReadOnly = True
        Me.JobTitleTextBox.Size = New System.Drawing.Size(167, 21)
        Me.JobTitleTextBox.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Name", True))
        Me.txtName.Location = New System.Drawing.Point(102, 39)
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(167, 21)
        Me.txtName.TabIndex = 1
        '
        'lblEmployee
        '
        Me.lblEmployee.AutoSize = True
        Me.lblEmployee.Location = New System.Drawing.Point(10, 5)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(97, 13)
        Me.lblEmployee.TabIndex = 0
        Me.lblEmployee.Text = "No Current Record"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(488, 433)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 22
        Me.btnCancel.Text = "Cancel"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Cancel1_32.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32.png")
        Me.LargeImages.Images.SetKeyName(2, "Employees2_32.png")
        Me.LargeImages.Images.SetKeyName(3, "Employees_32.png")
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(363, 433)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 21
        Me.btnAccept.Text = "Select"
        '
        'dataEmployees
        '
        Me.dataEmployees.Buttons.Append.Visible = False
        Me.dataEmployees.Buttons.CancelEdit.Visible = False
        Me.dataEmployees.Buttons.EndEdit.Visible = False
        Me.dataEmployees.Buttons.Remove.Visible = False
        Me.dataEmployees.DataSource = Me.bsEmployees
        Me.dataEmployees.Location = New System.Drawing.Point(17, 433)
        Me.dataEmployees.Name = "dataEmployees"
        Me.dataEmployees.Size = New System.Drawing.Size(241, 24)
        Me.dataEmployees.TabIndex = 20
        Me.dataEmployees.Text = "DataNavigator1"
        Me.dataEmployees.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblEmployee)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 476)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(650, 22)
        Me.PanelControl2.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 29)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "      Employees Database"
        '
        'taEmployees
        '
        Me.taEmployees.ClearBeforeFill = True
        '
        'frmEmployeeLookup
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(650, 498)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.dataEmployees)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEmployeeLookup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Employee Lookup"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.gridEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gridEmployees As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsEmployees As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEmployID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZipCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHomePhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOfficePhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOfficeExt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMobilePhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCrew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsMechanic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInactive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHireDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmgContact As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmgPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmgRelation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReportsTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaritalStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReasonLeaving As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRehire As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResume As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSecurity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPicture As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTermDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtReference As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CrewTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobilePhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OfficeExtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OfficePhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JobTitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblEmployee As System.Windows.Forms.Label
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dataEmployees As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MCMainDataSet As MCMainDataSet
    Friend WithEvents taEmployees As MCMainDataSetTableAdapters.EmployeesTableAdapter
End Class
