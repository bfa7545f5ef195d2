<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrganizations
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrganizations))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.bsOrganizations = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrganization = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrganizationType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAgentDoctor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhoneNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPolicyNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.txtPolicyNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblPolicyNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.lblNotes = New DevExpress.XtraEditors.LabelControl()
        Me.txtAddress = New DevExpress.XtraEditors.MemoEdit()
        Me.lblMailAddress = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.txtPhoneNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblPhoneNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtAgentDoctor = New DevExpress.XtraEditors.TextEdit()
        Me.lblAgentDoctor = New DevExpress.XtraEditors.LabelControl()
        Me.txtOrganization = New DevExpress.XtraEditors.TextEdit()
        Me.lblOrganization = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.ButtonEdit()
        Me.taOrganizations = New BellaVel.ObmeRelDataSetTableAdapters.OrganizationsTableAdapter()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.dataOrganizations = New DevExpress.XtraEditors.DataNavigator()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOrganizations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.txtPolicyNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgentDoctor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrganization.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabLookup
        Me.XtraTabControl1.Size = New System.Drawing.Size(385, 351)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.GridControl1)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(379, 323)
        Me.tabLookup.Text = "Lookup"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsOrganizations
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(379, 323)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsOrganizations
        '
        Me.bsOrganizations.DataMember = "Organizations"
        Me.bsOrganizations.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colOrganization, Me.colOrganizationType, Me.colAgentDoctor, Me.colPhoneNo, Me.colAddress, Me.colEmail, Me.colNotes, Me.colPolicyNo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        Me.colUniqueID.OptionsColumn.AllowEdit = False
        '
        'colOrganization
        '
        Me.colOrganization.FieldName = "Organization"
        Me.colOrganization.Name = "colOrganization"
        Me.colOrganization.OptionsColumn.AllowEdit = False
        Me.colOrganization.Visible = True
        Me.colOrganization.VisibleIndex = 0
        '
        'colOrganizationType
        '
        Me.colOrganizationType.FieldName = "OrganizationType"
        Me.colOrganizationType.Name = "colOrganizationType"
        Me.colOrganizationType.OptionsColumn.AllowEdit = False
        '
        'colAgentDoctor
        '
        Me.colAgentDoctor.FieldName = "AgentDoctor"
        Me.colAgentDoctor.Name = "colAgentDoctor"
        Me.colAgentDoctor.OptionsColumn.AllowEdit = False
        Me.colAgentDoctor.Visible = True
        Me.colAgentDoctor.VisibleIndex = 1
        '
        'colPhoneNo
        '
        Me.colPhoneNo.FieldName = "PhoneNo"
        Me.colPhoneNo.Name = "colPhoneNo"
        Me.colPhoneNo.OptionsColumn.AllowEdit = False
        Me.colPhoneNo.Visible = True
        Me.colPhoneNo.VisibleIndex = 2
        '
        'colAddress
        '
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.OptionsColumn.AllowEdit = False
        '
        'colEmail
        '
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.OptionsColumn.AllowEdit = False
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        '
        'colPolicyNo
        '
        Me.colPolicyNo.FieldName = "PolicyNo"
        Me.colPolicyNo.Name = "colPolicyNo"
        Me.colPolicyNo.OptionsColumn.AllowEdit = False
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.txtPolicyNo)
        Me.tabDetails.Controls.Add(Me.lblPolicyNo)
        Me.tabDetails.Controls.Add(Me.txtNotes)
        Me.tabDetails.Controls.Add(Me.lblNotes)
        Me.tabDetails.Controls.Add(Me.txtAddress)
        Me.tabDetails.Controls.Add(Me.lblMailAddress)
        Me.tabDetails.Controls.Add(Me.lblEmail)
        Me.tabDetails.Controls.Add(Me.txtPhoneNo)
        Me.tabDetails.Controls.Add(Me.lblPhoneNo)
        Me.tabDetails.Controls.Add(Me.txtAgentDoctor)
        Me.tabDetails.Controls.Add(Me.lblAgentDoctor)
        Me.tabDetails.Controls.Add(Me.txtOrganization)
        Me.tabDetails.Controls.Add(Me.lblOrganization)
        Me.tabDetails.Controls.Add(Me.txtEmail)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(379, 323)
        Me.tabDetails.Text = "Details"
        '
        'txtPolicyNo
        '
        Me.txtPolicyNo.Location = New System.Drawing.Point(140, 289)
        Me.txtPolicyNo.Name = "txtPolicyNo"
        Me.txtPolicyNo.Size = New System.Drawing.Size(197, 20)
        Me.txtPolicyNo.TabIndex = 18
        '
        'lblPolicyNo
        '
        Me.lblPolicyNo.Location = New System.Drawing.Point(27, 292)
        Me.lblPolicyNo.Name = "lblPolicyNo"
        Me.lblPolicyNo.Size = New System.Drawing.Size(43, 13)
        Me.lblPolicyNo.TabIndex = 17
        Me.lblPolicyNo.Text = "Policy No"
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOrganizations, "Notes", True))
        Me.txtNotes.Location = New System.Drawing.Point(140, 231)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(197, 48)
        Me.txtNotes.TabIndex = 16
        Me.txtNotes.UseOptimizedRendering = True
        '
        'lblNotes
        '
        Me.lblNotes.Location = New System.Drawing.Point(27, 233)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(28, 13)
        Me.lblNotes.TabIndex = 15
        Me.lblNotes.Text = "Notes"
        '
        'txtAddress
        '
        Me.txtAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOrganizations, "Address", True))
        Me.txtAddress.Location = New System.Drawing.Point(140, 171)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(197, 48)
        Me.txtAddress.TabIndex = 14
        Me.txtAddress.UseOptimizedRendering = True
        '
        'lblMailAddress
        '
        Me.lblMailAddress.Location = New System.Drawing.Point(27, 170)
        Me.lblMailAddress.Name = "lblMailAddress"
        Me.lblMailAddress.Size = New System.Drawing.Size(74, 13)
        Me.lblMailAddress.TabIndex = 13
        Me.lblMailAddress.Text = "Mailing Address"
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(28, 140)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(70, 13)
        Me.lblEmail.TabIndex = 11
        Me.lblEmail.Text = "E-Mail Address"
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOrganizations, "PhoneNo", True))
        Me.txtPhoneNo.Location = New System.Drawing.Point(140, 101)
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.Size = New System.Drawing.Size(197, 20)
        Me.txtPhoneNo.TabIndex = 10
        '
        'lblPhoneNo
        '
        Me.lblPhoneNo.Location = New System.Drawing.Point(27, 101)
        Me.lblPhoneNo.Name = "lblPhoneNo"
        Me.lblPhoneNo.Size = New System.Drawing.Size(90, 13)
        Me.lblPhoneNo.TabIndex = 9
        Me.lblPhoneNo.Text = "Telephone Number"
        '
        'txtAgentDoctor
        '
        Me.txtAgentDoctor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOrganizations, "AgentDoctor", True))
        Me.txtAgentDoctor.Location = New System.Drawing.Point(140, 22)
        Me.txtAgentDoctor.Name = "txtAgentDoctor"
        Me.txtAgentDoctor.Size = New System.Drawing.Size(197, 20)
        Me.txtAgentDoctor.TabIndex = 6
        '
        'lblAgentDoctor
        '
        Me.lblAgentDoctor.Location = New System.Drawing.Point(27, 25)
        Me.lblAgentDoctor.Name = "lblAgentDoctor"
        Me.lblAgentDoctor.Size = New System.Drawing.Size(71, 13)
        Me.lblAgentDoctor.TabIndex = 5
        Me.lblAgentDoctor.Text = "lblAgentDoctor"
        '
        'txtOrganization
        '
        Me.txtOrganization.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOrganizations, "Organization", True))
        Me.txtOrganization.Location = New System.Drawing.Point(140, 62)
        Me.txtOrganization.Name = "txtOrganization"
        Me.txtOrganization.Size = New System.Drawing.Size(197, 20)
        Me.txtOrganization.TabIndex = 8
        '
        'lblOrganization
        '
        Me.lblOrganization.Location = New System.Drawing.Point(27, 65)
        Me.lblOrganization.Name = "lblOrganization"
        Me.lblOrganization.Size = New System.Drawing.Size(71, 13)
        Me.lblOrganization.TabIndex = 7
        Me.lblOrganization.Text = "lblOrganization"
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsOrganizations, "Email", True))
        Me.txtEmail.Location = New System.Drawing.Point(140, 137)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtEmail.Size = New System.Drawing.Size(197, 20)
        Me.txtEmail.TabIndex = 12
        '
        'taOrganizations
        '
        Me.taOrganizations.ClearBeforeFill = True
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "CloseHeaderAndFooter_32x32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "appointment_32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(261, 402)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 38)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImageIndex = 1
        Me.btnOK.ImageList = Me.LargeImages
        Me.btnOK.Location = New System.Drawing.Point(56, 402)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 38)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "SELECT"
        '
        'dataOrganizations
        '
        Me.dataOrganizations.DataSource = Me.bsOrganizations
        Me.dataOrganizations.Location = New System.Drawing.Point(12, 364)
        Me.dataOrganizations.Name = "dataOrganizations"
        Me.dataOrganizations.Size = New System.Drawing.Size(222, 24)
        Me.dataOrganizations.TabIndex = 2
        Me.dataOrganizations.Text = "DataNavigator1"
        '
        'frmOrganizations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(403, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.dataOrganizations)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmOrganizations"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOrganizations"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOrganizations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        Me.tabDetails.PerformLayout()
        CType(Me.txtPolicyNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgentDoctor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrganization.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtOrganization As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblOrganization As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bsOrganizations As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    Friend WithEvents taOrganizations As BellaVel.ObmeRelDataSetTableAdapters.OrganizationsTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUniqueID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrganization As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOrganizationType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAgentDoctor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhoneNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPolicyNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtPolicyNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPolicyNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblNotes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAddress As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblMailAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPhoneNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPhoneNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAgentDoctor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAgentDoctor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmail As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dataOrganizations As DevExpress.XtraEditors.DataNavigator
End Class
