<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProperties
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProperties))
    Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
    Me.lblCurrentRecord = New System.Windows.Forms.Label()
    Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
    Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
    Me.Label1 = New System.Windows.Forms.Label()
    Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
    Me.dataMain = New DevExpress.XtraEditors.DataNavigator()
    Me.bsProperties = New System.Windows.Forms.BindingSource(Me.components)
    Me.MCMainDataSet = New JaltaVan.MCMainDataSet()
    Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
    Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
    Me.gridProperties = New DevExpress.XtraGrid.GridControl()
    Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colContactName = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colContactTitle = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colContactPhone = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colContactExt = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colContactEmail = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colPostalCode = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colDirections = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
    Me.txtCountry = New DevExpress.XtraEditors.TextEdit()
    Me.lblCountry = New DevExpress.XtraEditors.LabelControl()
    Me.txtPostal = New DevExpress.XtraEditors.TextEdit()
    Me.lblPostal = New DevExpress.XtraEditors.LabelControl()
    Me.txtState = New DevExpress.XtraEditors.TextEdit()
    Me.lblState = New DevExpress.XtraEditors.LabelControl()
    Me.txtCity = New DevExpress.XtraEditors.TextEdit()
    Me.lblCity = New DevExpress.XtraEditors.LabelControl()
    Me.txtAddress2 = New DevExpress.XtraEditors.TextEdit()
    Me.lblAddress2 = New DevExpress.XtraEditors.LabelControl()
    Me.txtAddress1 = New DevExpress.XtraEditors.TextEdit()
    Me.lblAddress1 = New DevExpress.XtraEditors.LabelControl()
    Me.txtContactEmail = New DevExpress.XtraEditors.TextEdit()
    Me.lblContactEmail = New DevExpress.XtraEditors.LabelControl()
    Me.txtExtension = New DevExpress.XtraEditors.TextEdit()
    Me.lblContactExt = New DevExpress.XtraEditors.LabelControl()
    Me.txtContactPhone = New DevExpress.XtraEditors.TextEdit()
    Me.lblContactPhone = New DevExpress.XtraEditors.LabelControl()
    Me.txtContactTitle = New DevExpress.XtraEditors.TextEdit()
    Me.lblContactTitle = New DevExpress.XtraEditors.LabelControl()
    Me.txtContact = New DevExpress.XtraEditors.TextEdit()
    Me.lblContact = New DevExpress.XtraEditors.LabelControl()
    Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
    Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
    Me.tabNotes = New DevExpress.XtraTab.XtraTabPage()
    Me.groupNotes = New DevExpress.XtraEditors.GroupControl()
    Me.txtNotes = New DevExpress.XtraEditors.MemoEdit()
    Me.groupDirections = New DevExpress.XtraEditors.GroupControl()
    Me.txtDirections = New DevExpress.XtraEditors.MemoEdit()
    Me.taProperties = New JaltaVan.MCMainDataSetTableAdapters.PropertiesTableAdapter()
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.PanelControl2.SuspendLayout()
    CType(Me.bsProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabControl.SuspendLayout()
    Me.tabLookup.SuspendLayout()
    CType(Me.gridProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tabDetails.SuspendLayout()
    CType(Me.txtCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtContactEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtExtension.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtContactPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtContactTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtContact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tabNotes.SuspendLayout()
    CType(Me.groupNotes, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.groupNotes.SuspendLayout()
    CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.groupDirections, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.groupDirections.SuspendLayout()
    CType(Me.txtDirections.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'PanelControl2
    '
    Me.PanelControl2.Controls.Add(Me.lblCurrentRecord)
    Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.PanelControl2.Location = New System.Drawing.Point(0, 443)
    Me.PanelControl2.Name = "PanelControl2"
    Me.PanelControl2.Size = New System.Drawing.Size(585, 22)
    Me.PanelControl2.TabIndex = 29
    '
    'lblCurrentRecord
    '
    Me.lblCurrentRecord.AutoSize = True
    Me.lblCurrentRecord.Location = New System.Drawing.Point(10, 5)
    Me.lblCurrentRecord.Name = "lblCurrentRecord"
    Me.lblCurrentRecord.Size = New System.Drawing.Size(97, 13)
    Me.lblCurrentRecord.TabIndex = 0
    Me.lblCurrentRecord.Text = "No Current Record"
    '
    'btnAccept
    '
    Me.btnAccept.ImageIndex = 1
    Me.btnAccept.ImageList = Me.LargeImages
    Me.btnAccept.Location = New System.Drawing.Point(357, 404)
    Me.btnAccept.Name = "btnAccept"
    Me.btnAccept.Size = New System.Drawing.Size(99, 32)
    Me.btnAccept.TabIndex = 26
    Me.btnAccept.Text = "Select"
    '
    'LargeImages
    '
    Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
    Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
    Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
    Me.LargeImages.Images.SetKeyName(2, "vista_accounting_company_32h.png")
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label1.ImageIndex = 2
    Me.Label1.ImageList = Me.LargeImages
    Me.Label1.Location = New System.Drawing.Point(20, 5)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(351, 29)
    Me.Label1.TabIndex = 28
    Me.Label1.Text = "      Properties and Locations"
    '
    'btnCancel
    '
    Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCancel.ImageIndex = 0
    Me.btnCancel.ImageList = Me.LargeImages
    Me.btnCancel.Location = New System.Drawing.Point(478, 404)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(99, 32)
    Me.btnCancel.TabIndex = 27
    Me.btnCancel.Text = "Cancel"
    '
    'dataMain
    '
    Me.dataMain.DataSource = Me.bsProperties
    Me.dataMain.Location = New System.Drawing.Point(16, 404)
    Me.dataMain.Name = "dataMain"
    Me.dataMain.Size = New System.Drawing.Size(241, 24)
    Me.dataMain.TabIndex = 25
    Me.dataMain.Text = "DataNavigator1"
    Me.dataMain.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.[End]
    '
    'bsProperties
    '
    Me.bsProperties.DataMember = "Properties"
    Me.bsProperties.DataSource = Me.MCMainDataSet
    '
    'MCMainDataSet
    '
    Me.MCMainDataSet.DataSetName = "MCMainDataSet"
    Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'TabControl
    '
    Me.TabControl.Location = New System.Drawing.Point(12, 39)
    Me.TabControl.Name = "TabControl"
    Me.TabControl.SelectedTabPage = Me.tabLookup
    Me.TabControl.Size = New System.Drawing.Size(569, 359)
    Me.TabControl.TabIndex = 30
    Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabNotes})
    '
    'tabLookup
    '
    Me.tabLookup.Controls.Add(Me.gridProperties)
    Me.tabLookup.Name = "tabLookup"
    Me.tabLookup.Size = New System.Drawing.Size(563, 331)
    Me.tabLookup.Text = "Lookup"
    '
    'gridProperties
    '
    Me.gridProperties.DataSource = Me.bsProperties
    Me.gridProperties.Location = New System.Drawing.Point(12, 15)
    Me.gridProperties.MainView = Me.GridView1
    Me.gridProperties.Name = "gridProperties"
    Me.gridProperties.Size = New System.Drawing.Size(534, 289)
    Me.gridProperties.TabIndex = 0
    Me.gridProperties.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
    '
    'GridView1
    '
    Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colDescription, Me.colContactName, Me.colContactTitle, Me.colContactPhone, Me.colContactExt, Me.colContactEmail, Me.colAddress1, Me.colAddress2, Me.colCity, Me.colState, Me.colPostalCode, Me.colCountry, Me.colDirections, Me.colNotes})
    Me.GridView1.GridControl = Me.gridProperties
    Me.GridView1.Name = "GridView1"
    Me.GridView1.OptionsView.ShowAutoFilterRow = True
    '
    'colUniqueID
    '
    Me.colUniqueID.FieldName = "UniqueID"
    Me.colUniqueID.Name = "colUniqueID"
    '
    'colDescription
    '
    Me.colDescription.FieldName = "Description"
    Me.colDescription.Name = "colDescription"
    Me.colDescription.Visible = True
    Me.colDescription.VisibleIndex = 0
    Me.colDescription.Width = 128
    '
    'colContactName
    '
    Me.colContactName.FieldName = "ContactName"
    Me.colContactName.Name = "colContactName"
    Me.colContactName.Visible = True
    Me.colContactName.VisibleIndex = 1
    Me.colContactName.Width = 129
    '
    'colContactTitle
    '
    Me.colContactTitle.FieldName = "ContactTitle"
    Me.colContactTitle.Name = "colContactTitle"
    '
    'colContactPhone
    '
    Me.colContactPhone.FieldName = "ContactPhone"
    Me.colContactPhone.Name = "colContactPhone"
    Me.colContactPhone.Visible = True
    Me.colContactPhone.VisibleIndex = 2
    Me.colContactPhone.Width = 103
    '
    'colContactExt
    '
    Me.colContactExt.FieldName = "ContactExt"
    Me.colContactExt.Name = "colContactExt"
    '
    'colContactEmail
    '
    Me.colContactEmail.FieldName = "ContactEmail"
    Me.colContactEmail.Name = "colContactEmail"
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
    Me.colCity.Visible = True
    Me.colCity.VisibleIndex = 3
    Me.colCity.Width = 101
    '
    'colState
    '
    Me.colState.FieldName = "State"
    Me.colState.Name = "colState"
    Me.colState.Visible = True
    Me.colState.VisibleIndex = 4
    Me.colState.Width = 52
    '
    'colPostalCode
    '
    Me.colPostalCode.FieldName = "PostalCode"
    Me.colPostalCode.Name = "colPostalCode"
    '
    'colCountry
    '
    Me.colCountry.FieldName = "Country"
    Me.colCountry.Name = "colCountry"
    '
    'colDirections
    '
    Me.colDirections.FieldName = "Directions"
    Me.colDirections.Name = "colDirections"
    '
    'colNotes
    '
    Me.colNotes.FieldName = "Notes"
    Me.colNotes.Name = "colNotes"
    '
    'tabDetails
    '
    Me.tabDetails.Controls.Add(Me.txtCountry)
    Me.tabDetails.Controls.Add(Me.lblCountry)
    Me.tabDetails.Controls.Add(Me.txtPostal)
    Me.tabDetails.Controls.Add(Me.lblPostal)
    Me.tabDetails.Controls.Add(Me.txtState)
    Me.tabDetails.Controls.Add(Me.lblState)
    Me.tabDetails.Controls.Add(Me.txtCity)
    Me.tabDetails.Controls.Add(Me.lblCity)
    Me.tabDetails.Controls.Add(Me.txtAddress2)
    Me.tabDetails.Controls.Add(Me.lblAddress2)
    Me.tabDetails.Controls.Add(Me.txtAddress1)
    Me.tabDetails.Controls.Add(Me.lblAddress1)
    Me.tabDetails.Controls.Add(Me.txtContactEmail)
    Me.tabDetails.Controls.Add(Me.lblContactEmail)
    Me.tabDetails.Controls.Add(Me.txtExtension)
    Me.tabDetails.Controls.Add(Me.lblContactExt)
    Me.tabDetails.Controls.Add(Me.txtContactPhone)
    Me.tabDetails.Controls.Add(Me.lblContactPhone)
    Me.tabDetails.Controls.Add(Me.txtContactTitle)
    Me.tabDetails.Controls.Add(Me.lblContactTitle)
    Me.tabDetails.Controls.Add(Me.txtContact)
    Me.tabDetails.Controls.Add(Me.lblContact)
    Me.tabDetails.Controls.Add(Me.txtDescription)
    Me.tabDetails.Controls.Add(Me.lblDescription)
    Me.tabDetails.Name = "tabDetails"
    Me.tabDetails.Size = New System.Drawing.Size(563, 331)
    Me.tabDetails.Text = "Details"
    '
    'txtCountry
    '
    Me.txtCountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "Country", True))
    Me.txtCountry.Location = New System.Drawing.Point(181, 304)
    Me.txtCountry.Name = "txtCountry"
    Me.txtCountry.Size = New System.Drawing.Size(121, 20)
    Me.txtCountry.TabIndex = 23
    '
    'lblCountry
    '
    Me.lblCountry.Location = New System.Drawing.Point(34, 307)
    Me.lblCountry.Name = "lblCountry"
    Me.lblCountry.Size = New System.Drawing.Size(43, 13)
    Me.lblCountry.TabIndex = 22
    Me.lblCountry.Text = "Country:"
    '
    'txtPostal
    '
    Me.txtPostal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "PostalCode", True))
    Me.txtPostal.Location = New System.Drawing.Point(398, 272)
    Me.txtPostal.Name = "txtPostal"
    Me.txtPostal.Size = New System.Drawing.Size(66, 20)
    Me.txtPostal.TabIndex = 21
    '
    'lblPostal
    '
    Me.lblPostal.Location = New System.Drawing.Point(320, 275)
    Me.lblPostal.Name = "lblPostal"
    Me.lblPostal.Size = New System.Drawing.Size(61, 13)
    Me.lblPostal.TabIndex = 20
    Me.lblPostal.Text = "Postal Code:"
    '
    'txtState
    '
    Me.txtState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "State", True))
    Me.txtState.Location = New System.Drawing.Point(181, 272)
    Me.txtState.Name = "txtState"
    Me.txtState.Size = New System.Drawing.Size(121, 20)
    Me.txtState.TabIndex = 19
    '
    'lblState
    '
    Me.lblState.Location = New System.Drawing.Point(34, 275)
    Me.lblState.Name = "lblState"
    Me.lblState.Size = New System.Drawing.Size(73, 13)
    Me.lblState.TabIndex = 18
    Me.lblState.Text = "State - Region:"
    '
    'txtCity
    '
    Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "City", True))
    Me.txtCity.Location = New System.Drawing.Point(181, 239)
    Me.txtCity.Name = "txtCity"
    Me.txtCity.Size = New System.Drawing.Size(177, 20)
    Me.txtCity.TabIndex = 17
    '
    'lblCity
    '
    Me.lblCity.Location = New System.Drawing.Point(34, 242)
    Me.lblCity.Name = "lblCity"
    Me.lblCity.Size = New System.Drawing.Size(23, 13)
    Me.lblCity.TabIndex = 16
    Me.lblCity.Text = "City:"
    '
    'txtAddress2
    '
    Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "Address2", True))
    Me.txtAddress2.Location = New System.Drawing.Point(181, 204)
    Me.txtAddress2.Name = "txtAddress2"
    Me.txtAddress2.Size = New System.Drawing.Size(177, 20)
    Me.txtAddress2.TabIndex = 15
    '
    'lblAddress2
    '
    Me.lblAddress2.Location = New System.Drawing.Point(34, 207)
    Me.lblAddress2.Name = "lblAddress2"
    Me.lblAddress2.Size = New System.Drawing.Size(52, 13)
    Me.lblAddress2.TabIndex = 14
    Me.lblAddress2.Text = "Address 2:"
    '
    'txtAddress1
    '
    Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "Address1", True))
    Me.txtAddress1.Location = New System.Drawing.Point(181, 172)
    Me.txtAddress1.Name = "txtAddress1"
    Me.txtAddress1.Size = New System.Drawing.Size(177, 20)
    Me.txtAddress1.TabIndex = 13
    '
    'lblAddress1
    '
    Me.lblAddress1.Location = New System.Drawing.Point(34, 175)
    Me.lblAddress1.Name = "lblAddress1"
    Me.lblAddress1.Size = New System.Drawing.Size(52, 13)
    Me.lblAddress1.TabIndex = 12
    Me.lblAddress1.Text = "Address 1:"
    '
    'txtContactEmail
    '
    Me.txtContactEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "ContactEmail", True))
    Me.txtContactEmail.Location = New System.Drawing.Point(181, 137)
    Me.txtContactEmail.Name = "txtContactEmail"
    Me.txtContactEmail.Size = New System.Drawing.Size(177, 20)
    Me.txtContactEmail.TabIndex = 11
    '
    'lblContactEmail
    '
    Me.lblContactEmail.Location = New System.Drawing.Point(34, 140)
    Me.lblContactEmail.Name = "lblContactEmail"
    Me.lblContactEmail.Size = New System.Drawing.Size(32, 13)
    Me.lblContactEmail.TabIndex = 10
    Me.lblContactEmail.Text = "E-Mail:"
    '
    'txtExtension
    '
    Me.txtExtension.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "ContactExt", True))
    Me.txtExtension.Location = New System.Drawing.Point(398, 106)
    Me.txtExtension.Name = "txtExtension"
    Me.txtExtension.Size = New System.Drawing.Size(66, 20)
    Me.txtExtension.TabIndex = 9
    '
    'lblContactExt
    '
    Me.lblContactExt.Location = New System.Drawing.Point(320, 109)
    Me.lblContactExt.Name = "lblContactExt"
    Me.lblContactExt.Size = New System.Drawing.Size(51, 13)
    Me.lblContactExt.TabIndex = 8
    Me.lblContactExt.Text = "Extension:"
    '
    'txtContactPhone
    '
    Me.txtContactPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "ContactPhone", True))
    Me.txtContactPhone.Location = New System.Drawing.Point(181, 106)
    Me.txtContactPhone.Name = "txtContactPhone"
    Me.txtContactPhone.Size = New System.Drawing.Size(121, 20)
    Me.txtContactPhone.TabIndex = 7
    '
    'lblContactPhone
    '
    Me.lblContactPhone.Location = New System.Drawing.Point(34, 109)
    Me.lblContactPhone.Name = "lblContactPhone"
    Me.lblContactPhone.Size = New System.Drawing.Size(74, 13)
    Me.lblContactPhone.TabIndex = 6
    Me.lblContactPhone.Text = "Phone Number:"
    '
    'txtContactTitle
    '
    Me.txtContactTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "ContactTitle", True))
    Me.txtContactTitle.Location = New System.Drawing.Point(181, 75)
    Me.txtContactTitle.Name = "txtContactTitle"
    Me.txtContactTitle.Size = New System.Drawing.Size(177, 20)
    Me.txtContactTitle.TabIndex = 5
    '
    'lblContactTitle
    '
    Me.lblContactTitle.Location = New System.Drawing.Point(34, 78)
    Me.lblContactTitle.Name = "lblContactTitle"
    Me.lblContactTitle.Size = New System.Drawing.Size(65, 13)
    Me.lblContactTitle.TabIndex = 4
    Me.lblContactTitle.Text = "Contact Title:"
    '
    'txtContact
    '
    Me.txtContact.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "ContactName", True))
    Me.txtContact.Location = New System.Drawing.Point(181, 46)
    Me.txtContact.Name = "txtContact"
    Me.txtContact.Size = New System.Drawing.Size(177, 20)
    Me.txtContact.TabIndex = 3
    '
    'lblContact
    '
    Me.lblContact.Location = New System.Drawing.Point(34, 49)
    Me.lblContact.Name = "lblContact"
    Me.lblContact.Size = New System.Drawing.Size(81, 13)
    Me.lblContact.TabIndex = 2
    Me.lblContact.Text = "Primary Contact:"
    '
    'txtDescription
    '
    Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "Description", True))
    Me.txtDescription.Location = New System.Drawing.Point(181, 17)
    Me.txtDescription.Name = "txtDescription"
    Me.txtDescription.Size = New System.Drawing.Size(283, 20)
    Me.txtDescription.TabIndex = 1
    '
    'lblDescription
    '
    Me.lblDescription.Location = New System.Drawing.Point(34, 20)
    Me.lblDescription.Name = "lblDescription"
    Me.lblDescription.Size = New System.Drawing.Size(102, 13)
    Me.lblDescription.TabIndex = 0
    Me.lblDescription.Text = "Property Description:"
    '
    'tabNotes
    '
    Me.tabNotes.Controls.Add(Me.groupNotes)
    Me.tabNotes.Controls.Add(Me.groupDirections)
    Me.tabNotes.Name = "tabNotes"
    Me.tabNotes.Size = New System.Drawing.Size(563, 331)
    Me.tabNotes.Text = "Notes - Directions"
    '
    'groupNotes
    '
    Me.groupNotes.Controls.Add(Me.txtNotes)
    Me.groupNotes.Location = New System.Drawing.Point(15, 157)
    Me.groupNotes.Name = "groupNotes"
    Me.groupNotes.Size = New System.Drawing.Size(535, 160)
    Me.groupNotes.TabIndex = 2
    Me.groupNotes.Text = "Notes"
    '
    'txtNotes
    '
    Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "Notes", True))
    Me.txtNotes.Location = New System.Drawing.Point(9, 31)
    Me.txtNotes.Name = "txtNotes"
    Me.txtNotes.Size = New System.Drawing.Size(516, 113)
    Me.txtNotes.TabIndex = 1
    Me.txtNotes.UseOptimizedRendering = True
    '
    'groupDirections
    '
    Me.groupDirections.Controls.Add(Me.txtDirections)
    Me.groupDirections.Location = New System.Drawing.Point(15, 10)
    Me.groupDirections.Name = "groupDirections"
    Me.groupDirections.Size = New System.Drawing.Size(535, 141)
    Me.groupDirections.TabIndex = 1
    Me.groupDirections.Text = "Directions"
    '
    'txtDirections
    '
    Me.txtDirections.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "Directions", True))
    Me.txtDirections.Location = New System.Drawing.Point(9, 31)
    Me.txtDirections.Name = "txtDirections"
    Me.txtDirections.Size = New System.Drawing.Size(516, 93)
    Me.txtDirections.TabIndex = 1
    Me.txtDirections.UseOptimizedRendering = True
    '
    'taProperties
    '
    Me.taProperties.ClearBeforeFill = True
    '
    'frmProperties
    '
    Me.AcceptButton = Me.btnAccept
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnCancel
    Me.ClientSize = New System.Drawing.Size(585, 465)
    Me.Controls.Add(Me.TabControl)
    Me.Controls.Add(Me.PanelControl2)
    Me.Controls.Add(Me.btnAccept)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.dataMain)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmProperties"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Properties and Locations"
    CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
    Me.PanelControl2.ResumeLayout(False)
    Me.PanelControl2.PerformLayout()
    CType(Me.bsProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabControl.ResumeLayout(False)
    Me.tabLookup.ResumeLayout(False)
    CType(Me.gridProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tabDetails.ResumeLayout(False)
    Me.tabDetails.PerformLayout()
    CType(Me.txtCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtContactEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtExtension.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtContactPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtContactTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tabNotes.ResumeLayout(False)
    CType(Me.groupNotes, System.ComponentModel.ISupportInitialize).EndInit()
    Me.groupNotes.ResumeLayout(False)
    CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.groupDirections, System.ComponentModel.ISupportInitialize).EndInit()
    Me.groupDirections.ResumeLayout(False)
    CType(Me.txtDirections.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
  Friend WithEvents lblCurrentRecord As System.Windows.Forms.Label
  Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents dataMain As DevExpress.XtraEditors.DataNavigator
  Friend WithEvents LargeImages As System.Windows.Forms.ImageList
  Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
  Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
  Friend WithEvents gridProperties As DevExpress.XtraGrid.GridControl
  Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
  Friend WithEvents txtCountry As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblCountry As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtPostal As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblPostal As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtState As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblState As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtCity As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblCity As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtAddress2 As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblAddress2 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtAddress1 As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblAddress1 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtContactEmail As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblContactEmail As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtExtension As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblContactExt As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtContactPhone As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblContactPhone As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtContactTitle As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblContactTitle As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtContact As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblContact As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
  Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
  Friend WithEvents tabNotes As DevExpress.XtraTab.XtraTabPage
  Friend WithEvents groupNotes As DevExpress.XtraEditors.GroupControl
  Friend WithEvents txtNotes As DevExpress.XtraEditors.MemoEdit
  Friend WithEvents groupDirections As DevExpress.XtraEditors.GroupControl
  Friend WithEvents txtDirections As DevExpress.XtraEditors.MemoEdit
  Friend WithEvents bsProperties As System.Windows.Forms.BindingSource
  Friend WithEvents MCMainDataSet As JaltaVan.MCMainDataSet
  Friend WithEvents taProperties As JaltaVan.MCMainDataSetTableAdapters.PropertiesTableAdapter
  Friend WithEvents colUniqueID As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colContactName As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colContactTitle As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colContactPhone As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colContactExt As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colContactEmail As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colAddress1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colAddress2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colPostalCode As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colCountry As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colDirections As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
End Class
