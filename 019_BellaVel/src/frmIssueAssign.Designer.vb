<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIssueAssign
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIssueAssign))
        Me.gridSafeConnect = New DevExpress.XtraGrid.GridControl()
        Me.bsIssueAssign = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAssignID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.lblType = New System.Windows.Forms.Label()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.dataQuicKAssign = New DevExpress.XtraEditors.DataNavigator()
        Me.taIssueAssign = New BellaVel.ObmeRelDataSetTableAdapters.QuickAssignTableAdapter()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.medImages = New System.Windows.Forms.ImageList(Me.components)
        Me.grpRecords = New DevExpress.XtraEditors.GroupControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddNew = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gridSafeConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsIssueAssign, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.grpRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRecords.SuspendLayout()
        Me.SuspendLayout()
        '
        'gridSafeConnect
        '
        Me.gridSafeConnect.DataSource = Me.bsIssueAssign
        Me.gridSafeConnect.Location = New System.Drawing.Point(12, 51)
        Me.gridSafeConnect.MainView = Me.GridView1
        Me.gridSafeConnect.Name = "gridSafeConnect"
        Me.gridSafeConnect.Size = New System.Drawing.Size(258, 342)
        Me.gridSafeConnect.TabIndex = 31
        Me.gridSafeConnect.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsIssueAssign
        '
        Me.bsIssueAssign.DataMember = "QuicKAssign"
        Me.bsIssueAssign.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAssignID, Me.colItemType, Me.colQItem})
        Me.GridView1.GridControl = Me.gridSafeConnect
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colAssignID
        '
        Me.colAssignID.FieldName = "AssignID"
        Me.colAssignID.Name = "colAssignID"
        '
        'colItemType
        '
        Me.colItemType.FieldName = "ItemType"
        Me.colItemType.Name = "colItemType"
        '
        'colQItem
        '
        Me.colQItem.Caption = "Items"
        Me.colQItem.FieldName = "QItem"
        Me.colQItem.Name = "colQItem"
        Me.colQItem.Visible = True
        Me.colQItem.VisibleIndex = 0
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CloseHeaderAndFooter_32x32h.png")
        Me.LargeImages.Images.SetKeyName(2, "flash_32h.png")
        Me.LargeImages.Images.SetKeyName(3, "brilliant_transportation_pedestrian_crossing_32.png")
        Me.LargeImages.Images.SetKeyName(4, "Damages_32.png")
        Me.LargeImages.Images.SetKeyName(5, "realvista_medical_patient_32h.png")
        Me.LargeImages.Images.SetKeyName(6, "Employees_Titles_32h.png")
        Me.LargeImages.Images.SetKeyName(7, "categories_32h.png")
        Me.LargeImages.Images.SetKeyName(8, "vista_accounting_company_32h.png")
        '
        'colItem
        '
        Me.colItem.FieldName = "Item"
        Me.colItem.Name = "colItem"
        Me.colItem.Visible = True
        Me.colItem.VisibleIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblEmployee)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 437)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(512, 22)
        Me.PanelControl2.TabIndex = 35
        '
        'lblEmployee
        '
        Me.lblEmployee.AutoSize = True
        Me.lblEmployee.Location = New System.Drawing.Point(11, 6)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(97, 13)
        Me.lblEmployee.TabIndex = 0
        Me.lblEmployee.Text = "No Current Record"
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblType.ImageIndex = 2
        Me.lblType.ImageList = Me.LargeImages
        Me.lblType.Location = New System.Drawing.Point(12, 9)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(176, 29)
        Me.lblType.TabIndex = 30
        Me.lblType.Text = "       Job Titles"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImageIndex = 0
        Me.btnOK.ImageList = Me.LargeImages
        Me.btnOK.Location = New System.Drawing.Point(282, 387)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(86, 42)
        Me.btnOK.TabIndex = 33
        Me.btnOK.Text = "Accept"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 1
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(414, 387)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 42)
        Me.btnCancel.TabIndex = 34
        Me.btnCancel.Text = "Close"
        '
        'dataQuicKAssign
        '
        Me.dataQuicKAssign.Buttons.Append.Visible = False
        Me.dataQuicKAssign.Buttons.CancelEdit.Visible = False
        Me.dataQuicKAssign.Buttons.EndEdit.Visible = False
        Me.dataQuicKAssign.Buttons.Remove.Visible = False
        Me.dataQuicKAssign.DataSource = Me.bsIssueAssign
        Me.dataQuicKAssign.Location = New System.Drawing.Point(12, 405)
        Me.dataQuicKAssign.Name = "dataQuicKAssign"
        Me.dataQuicKAssign.Size = New System.Drawing.Size(205, 24)
        Me.dataQuicKAssign.TabIndex = 32
        Me.dataQuicKAssign.Text = "DataNavigator1"
        Me.dataQuicKAssign.TextStringFormat = "{0} of {1}"
        '
        'taIssueAssign
        '
        Me.taIssueAssign.ClearBeforeFill = True
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "add16h.png")
        Me.smallImages.Images.SetKeyName(1, "Cancel2_16h.png")
        Me.smallImages.Images.SetKeyName(2, "disk_blue16h.png")
        Me.smallImages.Images.SetKeyName(3, "disk_green16h.png")
        '
        'medImages
        '
        Me.medImages.ImageStream = CType(resources.GetObject("medImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.medImages.TransparentColor = System.Drawing.Color.Transparent
        Me.medImages.Images.SetKeyName(0, "Apply 24h.png")
        Me.medImages.Images.SetKeyName(1, "Close 24h.png")
        '
        'grpRecords
        '
        Me.grpRecords.Controls.Add(Me.btnSave)
        Me.grpRecords.Controls.Add(Me.btnRemove)
        Me.grpRecords.Controls.Add(Me.btnAddNew)
        Me.grpRecords.Location = New System.Drawing.Point(282, 51)
        Me.grpRecords.Name = "grpRecords"
        Me.grpRecords.Size = New System.Drawing.Size(218, 132)
        Me.grpRecords.TabIndex = 36
        Me.grpRecords.Text = "Records"
        '
        'btnSave
        '
        Me.btnSave.ImageIndex = 2
        Me.btnSave.ImageList = Me.smallImages
        Me.btnSave.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSave.Location = New System.Drawing.Point(55, 83)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(113, 30)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "Save Changes"
        '
        'btnRemove
        '
        Me.btnRemove.ImageIndex = 1
        Me.btnRemove.ImageList = Me.smallImages
        Me.btnRemove.Location = New System.Drawing.Point(114, 35)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(92, 29)
        Me.btnRemove.TabIndex = 1
        Me.btnRemove.Text = "Remove"
        '
        'btnAddNew
        '
        Me.btnAddNew.ImageIndex = 0
        Me.btnAddNew.ImageList = Me.smallImages
        Me.btnAddNew.Location = New System.Drawing.Point(16, 34)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(92, 30)
        Me.btnAddNew.TabIndex = 0
        Me.btnAddNew.Text = "Add New"
        '
        'frmIssueAssign
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(512, 459)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpRecords)
        Me.Controls.Add(Me.gridSafeConnect)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.dataQuicKAssign)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmIssueAssign"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "QuicKAssign Assignments"
        CType(Me.gridSafeConnect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsIssueAssign, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.grpRecords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRecords.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridSafeConnect As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsIssueAssign As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAssignID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents colItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblEmployee As System.Windows.Forms.Label
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dataQuicKAssign As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    Public WithEvents taIssueAssign As BellaVel.ObmeRelDataSetTableAdapters.QuickAssignTableAdapter
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents medImages As System.Windows.Forms.ImageList
    Friend WithEvents grpRecords As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddNew As DevExpress.XtraEditors.SimpleButton
End Class
