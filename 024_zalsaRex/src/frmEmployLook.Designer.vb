<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployLook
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
        Dim lblReference As System.Windows.Forms.Label
        Dim lblPayRate As System.Windows.Forms.Label
        Dim lblEmail As System.Windows.Forms.Label
        Dim lblCrew As System.Windows.Forms.Label
        Dim lblMobile As System.Windows.Forms.Label
        Dim lblOfficeExt As System.Windows.Forms.Label
        Dim lblOfficePhone As System.Windows.Forms.Label
        Dim lblTitle As System.Windows.Forms.Label
        Dim lblName As System.Windows.Forms.Label
        Dim lblEmgContact As System.Windows.Forms.Label
        Dim lblEmgPhone As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployLook))
        Me.smallImages = New System.Windows.Forms.ImageList()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.GridPopupMenu = New DevExpress.XtraBars.PopupMenu()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.dataEmployees = New DevExpress.XtraEditors.DataNavigator()
        Me.bsEmployees = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New zalsaRex.MCMainDataSet()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.ckActiveOnly = New DevExpress.XtraEditors.CheckEdit()
        Me.txtReference = New System.Windows.Forms.TextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ckActive = New DevExpress.XtraEditors.CheckEdit()
        Me.cboCrew = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboJobTitle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnAutoReference = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckReference = New DevExpress.XtraEditors.SimpleButton()
        Me.PayRateTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.MobilePhoneTextBox = New System.Windows.Forms.TextBox()
        Me.OfficeExtTextBox = New System.Windows.Forms.TextBox()
        Me.OfficePhoneTextBox = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.gridEmployees = New DevExpress.XtraGrid.GridControl()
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
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.EmgPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.EmgContactTextBox = New System.Windows.Forms.TextBox()
        Me.tabSchedule = New DevExpress.XtraTab.XtraTabPage()
        Me.taEmployees = New zalsaRex.MCMainDataSetTableAdapters.EmployeesTableAdapter()
        lblReference = New System.Windows.Forms.Label()
        lblPayRate = New System.Windows.Forms.Label()
        lblEmail = New System.Windows.Forms.Label()
        lblCrew = New System.Windows.Forms.Label()
        lblMobile = New System.Windows.Forms.Label()
        lblOfficeExt = New System.Windows.Forms.Label()
        lblOfficePhone = New System.Windows.Forms.Label()
        lblTitle = New System.Windows.Forms.Label()
        lblName = New System.Windows.Forms.Label()
        lblEmgContact = New System.Windows.Forms.Label()
        lblEmgPhone = New System.Windows.Forms.Label()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.bsEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckActiveOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ckActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCrew.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJobTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.gridEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblReference
        '
        lblReference.AutoSize = True
        lblReference.Location = New System.Drawing.Point(15, 108)
        lblReference.Name = "ReferenceLabel"
        lblReference.Size = New System.Drawing.Size(61, 13)
        lblReference.TabIndex = 8
        lblReference.Text = "Reference:"
        '
        'lblPayRate
        '
        lblPayRate.AutoSize = True
        lblPayRate.Location = New System.Drawing.Point(18, 236)
        lblPayRate.Name = "PayRateLabel"
        lblPayRate.Size = New System.Drawing.Size(55, 13)
        lblPayRate.TabIndex = 20
        lblPayRate.Text = "Pay Rate:"
        '
        'lblEmail
        '
        lblEmail.AutoSize = True
        lblEmail.Location = New System.Drawing.Point(18, 201)
        lblEmail.Name = "EmailLabel"
        lblEmail.Size = New System.Drawing.Size(35, 13)
        lblEmail.TabIndex = 18
        lblEmail.Text = "Email:"
        '
        'lblCrew
        '
        lblCrew.AutoSize = True
        lblCrew.Location = New System.Drawing.Point(333, 76)
        lblCrew.Name = "CrewLabel"
        lblCrew.Size = New System.Drawing.Size(36, 13)
        lblCrew.TabIndex = 5
        lblCrew.Text = "Crew:"
        '
        'lblMobile
        '
        lblMobile.AutoSize = True
        lblMobile.Location = New System.Drawing.Point(18, 171)
        lblMobile.Name = "MobilePhoneLabel"
        lblMobile.Size = New System.Drawing.Size(74, 13)
        lblMobile.TabIndex = 16
        lblMobile.Text = "Mobile Phone:"
        '
        'lblOfficeExt
        '
        lblOfficeExt.AutoSize = True
        lblOfficeExt.Location = New System.Drawing.Point(333, 137)
        lblOfficeExt.Name = "OfficeExtLabel"
        lblOfficeExt.Size = New System.Drawing.Size(59, 13)
        lblOfficeExt.TabIndex = 14
        lblOfficeExt.Text = "Office Ext:"
        '
        'lblOfficePhone
        '
        lblOfficePhone.AutoSize = True
        lblOfficePhone.Location = New System.Drawing.Point(15, 137)
        lblOfficePhone.Name = "OfficePhoneLabel"
        lblOfficePhone.Size = New System.Drawing.Size(73, 13)
        lblOfficePhone.TabIndex = 12
        lblOfficePhone.Text = "Office Phone:"
        '
        'lblTitle
        '
        lblTitle.AutoSize = True
        lblTitle.Location = New System.Drawing.Point(15, 76)
        lblTitle.Name = "JobTitleLabel"
        lblTitle.Size = New System.Drawing.Size(51, 13)
        lblTitle.TabIndex = 2
        lblTitle.Text = "Job Title:"
        '
        'lblName
        '
        lblName.AutoSize = True
        lblName.Location = New System.Drawing.Point(15, 44)
        lblName.Name = "NameLabel"
        lblName.Size = New System.Drawing.Size(38, 13)
        lblName.TabIndex = 0
        lblName.Text = "Name:"
        '
        'lblEmgContact
        '
        lblEmgContact.AutoSize = True
        lblEmgContact.Location = New System.Drawing.Point(16, 37)
        lblEmgContact.Name = "EmgContactLabel"
        lblEmgContact.Size = New System.Drawing.Size(72, 13)
        lblEmgContact.TabIndex = 0
        lblEmgContact.Text = "Emg Contact:"
        '
        'lblEmgPhone
        '
        lblEmgPhone.AutoSize = True
        lblEmgPhone.Location = New System.Drawing.Point(324, 37)
        lblEmgPhone.Name = "EmgPhoneLabel"
        lblEmgPhone.Size = New System.Drawing.Size(64, 13)
        lblEmgPhone.TabIndex = 2
        lblEmgPhone.Text = "Emg Phone:"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "table_reset16h.png")
        Me.smallImages.Images.SetKeyName(1, "table_save16h.png")
        Me.smallImages.Images.SetKeyName(2, "tablePrint16.png")
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.smallImages
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(586, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 484)
        Me.barDockControlBottom.Size = New System.Drawing.Size(586, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 484)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(586, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 484)
        '
        'rbGridPrint
        '
        Me.rbGridPrint.Caption = "Print Lookup Grid"
        Me.rbGridPrint.Id = 0
        Me.rbGridPrint.ImageIndex = 2
        Me.rbGridPrint.Name = "rbGridPrint"
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.Id = 1
        Me.rbGridSave.ImageIndex = 1
        Me.rbGridSave.Name = "rbGridSave"
        '
        'rbGridReset
        '
        Me.rbGridReset.Caption = "Reset Grid Layout"
        Me.rbGridReset.Id = 2
        Me.rbGridReset.ImageIndex = 0
        Me.rbGridReset.Name = "rbGridReset"
        '
        'GridPopupMenu
        '
        Me.GridPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridSave), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridReset)})
        Me.GridPopupMenu.Manager = Me.BarManager1
        Me.GridPopupMenu.Name = "GridPopupMenu"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblEmployee)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 462)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(586, 22)
        Me.PanelControl2.TabIndex = 44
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
        'dataEmployees
        '
        Me.dataEmployees.DataSource = Me.bsEmployees
        Me.dataEmployees.Location = New System.Drawing.Point(8, 422)
        Me.dataEmployees.Name = "dataEmployees"
        Me.dataEmployees.Size = New System.Drawing.Size(247, 24)
        Me.dataEmployees.TabIndex = 40
        Me.dataEmployees.Text = "DataNavigator1"
        Me.dataEmployees.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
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
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(479, 414)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 42
        Me.btnCancel.Text = "Cancel"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Employees2_32h.png")
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(357, 414)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 41
        Me.btnAccept.Text = "Select"
        '
        'ckActiveOnly
        '
        Me.ckActiveOnly.Location = New System.Drawing.Point(349, 11)
        Me.ckActiveOnly.Name = "ckActiveOnly"
        Me.ckActiveOnly.Properties.Caption = "Active Only"
        Me.ckActiveOnly.Size = New System.Drawing.Size(107, 15)
        Me.ckActiveOnly.TabIndex = 45
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(102, 103)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(114, 21)
        Me.txtReference.TabIndex = 9
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ckActive)
        Me.GroupControl1.Controls.Add(Me.cboCrew)
        Me.GroupControl1.Controls.Add(Me.cboJobTitle)
        Me.GroupControl1.Controls.Add(Me.btnAutoReference)
        Me.GroupControl1.Controls.Add(Me.btnCheckReference)
        Me.GroupControl1.Controls.Add(lblReference)
        Me.GroupControl1.Controls.Add(Me.txtReference)
        Me.GroupControl1.Controls.Add(lblPayRate)
        Me.GroupControl1.Controls.Add(Me.PayRateTextBox)
        Me.GroupControl1.Controls.Add(lblEmail)
        Me.GroupControl1.Controls.Add(Me.EmailTextBox)
        Me.GroupControl1.Controls.Add(lblCrew)
        Me.GroupControl1.Controls.Add(lblMobile)
        Me.GroupControl1.Controls.Add(Me.MobilePhoneTextBox)
        Me.GroupControl1.Controls.Add(lblOfficeExt)
        Me.GroupControl1.Controls.Add(Me.OfficeExtTextBox)
        Me.GroupControl1.Controls.Add(lblOfficePhone)
        Me.GroupControl1.Controls.Add(Me.OfficePhoneTextBox)
        Me.GroupControl1.Controls.Add(lblTitle)
        Me.GroupControl1.Controls.Add(lblName)
        Me.GroupControl1.Controls.Add(Me.txtName)
        Me.GroupControl1.Location = New System.Drawing.Point(13, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(557, 263)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Employee Details"
        '
        'ckActive
        '
        Me.ckActive.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsEmployees, "Inactive", True))
        Me.ckActive.Location = New System.Drawing.Point(415, 195)
        Me.ckActive.Name = "ckActive"
        Me.ckActive.Properties.Caption = "Inactive"
        Me.ckActive.Size = New System.Drawing.Size(99, 15)
        Me.ckActive.TabIndex = 24
        '
        'cboCrew
        '
        Me.cboCrew.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Crew", True))
        Me.cboCrew.Location = New System.Drawing.Point(417, 73)
        Me.cboCrew.Name = "cboCrew"
        Me.cboCrew.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCrew.Size = New System.Drawing.Size(105, 20)
        Me.cboCrew.TabIndex = 23
        '
        'cboJobTitle
        '
        Me.cboJobTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Title", True))
        Me.cboJobTitle.Location = New System.Drawing.Point(103, 71)
        Me.cboJobTitle.Name = "cboJobTitle"
        Me.cboJobTitle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboJobTitle.Size = New System.Drawing.Size(165, 20)
        Me.cboJobTitle.TabIndex = 22
        '
        'btnAutoReference
        '
        Me.btnAutoReference.Location = New System.Drawing.Point(275, 106)
        Me.btnAutoReference.Name = "btnAutoReference"
        Me.btnAutoReference.Size = New System.Drawing.Size(42, 17)
        Me.btnAutoReference.TabIndex = 11
        Me.btnAutoReference.Text = "Auto"
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(227, 106)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(42, 17)
        Me.btnCheckReference.TabIndex = 10
        Me.btnCheckReference.Text = "Check"
        '
        'PayRateTextBox
        '
        Me.PayRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "PayRate", True))
        Me.PayRateTextBox.Location = New System.Drawing.Point(102, 231)
        Me.PayRateTextBox.Name = "PayRateTextBox"
        Me.PayRateTextBox.Size = New System.Drawing.Size(100, 21)
        Me.PayRateTextBox.TabIndex = 21
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "EMail", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(102, 196)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(167, 21)
        Me.EmailTextBox.TabIndex = 19
        '
        'MobilePhoneTextBox
        '
        Me.MobilePhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "MobilePhone", True))
        Me.MobilePhoneTextBox.Location = New System.Drawing.Point(102, 166)
        Me.MobilePhoneTextBox.Name = "MobilePhoneTextBox"
        Me.MobilePhoneTextBox.Size = New System.Drawing.Size(167, 21)
        Me.MobilePhoneTextBox.TabIndex = 17
        '
        'OfficeExtTextBox
        '
        Me.OfficeExtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "OfficeExt", True))
        Me.OfficeExtTextBox.Location = New System.Drawing.Point(417, 129)
        Me.OfficeExtTextBox.Name = "OfficeExtTextBox"
        Me.OfficeExtTextBox.Size = New System.Drawing.Size(100, 21)
        Me.OfficeExtTextBox.TabIndex = 15
        '
        'OfficePhoneTextBox
        '
        Me.OfficePhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "OfficePhone", True))
        Me.OfficePhoneTextBox.Location = New System.Drawing.Point(102, 132)
        Me.OfficePhoneTextBox.Name = "OfficePhoneTextBox"
        Me.OfficePhoneTextBox.Size = New System.Drawing.Size(167, 21)
        Me.OfficePhoneTextBox.TabIndex = 13
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Name", True))
        Me.txtName.Location = New System.Drawing.Point(102, 39)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(167, 21)
        Me.txtName.TabIndex = 1
        '
        'ckFilterRow
        '
        Me.ckFilterRow.Location = New System.Drawing.Point(462, 11)
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(116, 15)
        Me.ckFilterRow.TabIndex = 46
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(16, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 29)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "      Employees Database"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(6, 39)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabLookup
        Me.TabControl1.Size = New System.Drawing.Size(588, 369)
        Me.TabControl1.TabIndex = 39
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabSchedule})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.gridEmployees)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(582, 341)
        Me.tabLookup.Text = "Lookup"
        '
        'gridEmployees
        '
        Me.gridEmployees.DataSource = Me.bsEmployees
        Me.gridEmployees.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridEmployees.Location = New System.Drawing.Point(0, 0)
        Me.gridEmployees.MainView = Me.GridView1
        Me.gridEmployees.Name = "gridEmployees"
        Me.gridEmployees.Size = New System.Drawing.Size(582, 341)
        Me.gridEmployees.TabIndex = 0
        Me.gridEmployees.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMechCnt, Me.colName, Me.colTitle, Me.colHomePhone, Me.colPager, Me.colCellPhone, Me.colAddress1, Me.colAddress2, Me.colCity, Me.colState, Me.colZipCode, Me.colEmgContact, Me.colEmgPhone, Me.colMType, Me.colMemo, Me.colPicture, Me.colReference, Me.colHireDate, Me.colStatus, Me.colRelation, Me.colCrew, Me.colPayRate, Me.colDOB, Me.colSSNo, Me.colSex, Me.colMaritalStatus, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colJobClass, Me.colCharges, Me.colEMail, Me.colInactive, Me.colResume, Me.colRehire, Me.colTermDate, Me.colReason, Me.colSecurity, Me.colOfficePhone, Me.colOfficeExt})
        Me.GridView1.GridControl = Me.gridEmployees
        Me.GridView1.Name = "GridView1"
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
        Me.colName.Width = 81
        '
        'colTitle
        '
        Me.colTitle.FieldName = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.OptionsColumn.AllowEdit = False
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 2
        Me.colTitle.Width = 117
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
        Me.colMemo.FieldName = "recMemo"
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
        Me.colReference.Width = 70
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
        Me.colCrew.Visible = True
        Me.colCrew.VisibleIndex = 4
        Me.colCrew.Width = 45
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
        Me.colEMail.Width = 139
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
        'tabDetails
        '
        Me.tabDetails.AutoScroll = True
        Me.tabDetails.Controls.Add(Me.GroupControl2)
        Me.tabDetails.Controls.Add(Me.GroupControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(582, 341)
        Me.tabDetails.Text = "Details"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(lblEmgPhone)
        Me.GroupControl2.Controls.Add(Me.EmgPhoneTextBox)
        Me.GroupControl2.Controls.Add(lblEmgContact)
        Me.GroupControl2.Controls.Add(Me.EmgContactTextBox)
        Me.GroupControl2.Location = New System.Drawing.Point(16, 270)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(554, 67)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Emergency Contact Information"
        '
        'EmgPhoneTextBox
        '
        Me.EmgPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "EmgPhone", True))
        Me.EmgPhoneTextBox.Location = New System.Drawing.Point(394, 33)
        Me.EmgPhoneTextBox.Name = "EmgPhoneTextBox"
        Me.EmgPhoneTextBox.Size = New System.Drawing.Size(145, 21)
        Me.EmgPhoneTextBox.TabIndex = 3
        '
        'EmgContactTextBox
        '
        Me.EmgContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "EmgContact", True))
        Me.EmgContactTextBox.Location = New System.Drawing.Point(100, 33)
        Me.EmgContactTextBox.Name = "EmgContactTextBox"
        Me.EmgContactTextBox.Size = New System.Drawing.Size(167, 21)
        Me.EmgContactTextBox.TabIndex = 1
        '
        'tabSchedule
        '
        Me.tabSchedule.Name = "tabSchedule"
        Me.tabSchedule.PageVisible = False
        Me.tabSchedule.Size = New System.Drawing.Size(582, 341)
        Me.tabSchedule.Text = "WO Schedule"
        '
        'taEmployees
        '
        Me.taEmployees.ClearBeforeFill = True
        '
        'frmEmployLook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(586, 484)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.dataEmployees)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.ckActiveOnly)
        Me.Controls.Add(Me.ckFilterRow)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmEmployLook"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mechanics and Employees"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.bsEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckActiveOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.ckActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCrew.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJobTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.gridEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents colEmgPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaritalStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSSNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayRate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCrew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRelation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHireDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPicture As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMemo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobClass As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents colCharges As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblEmployee As System.Windows.Forms.Label
    Friend WithEvents dataEmployees As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents bsEmployees As System.Windows.Forms.BindingSource
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ckActiveOnly As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckFilterRow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gridEmployees As DevExpress.XtraGrid.GridControl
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
    Friend WithEvents colEMail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInactive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResume As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRehire As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTermDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReason As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSecurity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOfficePhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOfficeExt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents EmgPhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmgContactTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ckActive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboCrew As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboJobTitle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnAutoReference As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckReference As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtReference As System.Windows.Forms.TextBox
    Friend WithEvents PayRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MobilePhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OfficeExtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OfficePhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents rbGridPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents MCMainDataSet As zalsaRex.MCMainDataSet
    Friend WithEvents taEmployees As zalsaRex.MCMainDataSetTableAdapters.EmployeesTableAdapter
    Friend WithEvents tabSchedule As DevExpress.XtraTab.XtraTabPage

End Class
