<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInspectList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInspectList))
        Me.gridSafeConnect = New DevExpress.XtraGrid.GridControl()
        Me.bsInspectList = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colListID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblCurrentRecord = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblType = New System.Windows.Forms.Label()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.colItem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.dataControl = New DevExpress.XtraEditors.DataNavigator()
        Me.taInspectList = New BellaVel.ObmeRelDataSetTableAdapters.InspectListTableAdapter()
        CType(Me.gridSafeConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInspectList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'gridSafeConnect
        '
        Me.gridSafeConnect.DataSource = Me.bsInspectList
        Me.gridSafeConnect.Location = New System.Drawing.Point(9, 47)
        Me.gridSafeConnect.MainView = Me.GridView1
        Me.gridSafeConnect.Name = "gridSafeConnect"
        Me.gridSafeConnect.Size = New System.Drawing.Size(356, 296)
        Me.gridSafeConnect.TabIndex = 37
        Me.gridSafeConnect.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsInspectList
        '
        Me.bsInspectList.DataMember = "InspectList"
        Me.bsInspectList.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colListID, Me.colDescription})
        Me.GridView1.GridControl = Me.gridSafeConnect
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colListID
        '
        Me.colListID.FieldName = "ListID"
        Me.colListID.Name = "colListID"
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.AutoSize = True
        Me.lblCurrentRecord.Location = New System.Drawing.Point(11, 6)
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.Size = New System.Drawing.Size(97, 13)
        Me.lblCurrentRecord.TabIndex = 0
        Me.lblCurrentRecord.Text = "No Current Record"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblCurrentRecord)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 401)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(378, 22)
        Me.PanelControl2.TabIndex = 41
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblType.ImageIndex = 2
        Me.lblType.ImageList = Me.LargeImages
        Me.lblType.Location = New System.Drawing.Point(12, 5)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(335, 29)
        Me.lblType.TabIndex = 36
        Me.lblType.Text = "       Safety Inspections List"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CloseHeaderAndFooter_32x32h.png")
        Me.LargeImages.Images.SetKeyName(2, "brilliant_inspection_mag_32h.png")
        '
        'colItem
        '
        Me.colItem.FieldName = "Item"
        Me.colItem.Name = "colItem"
        Me.colItem.Visible = True
        Me.colItem.VisibleIndex = 0
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ImageIndex = 0
        Me.btnOK.ImageList = Me.LargeImages
        Me.btnOK.Location = New System.Drawing.Point(203, 355)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(78, 31)
        Me.btnOK.TabIndex = 39
        Me.btnOK.Text = "Select"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 1
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(287, 355)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(78, 31)
        Me.btnCancel.TabIndex = 40
        Me.btnCancel.Text = "Cancel"
        '
        'dataControl
        '
        Me.dataControl.DataSource = Me.bsInspectList
        Me.dataControl.Location = New System.Drawing.Point(9, 355)
        Me.dataControl.Name = "dataControl"
        Me.dataControl.Size = New System.Drawing.Size(188, 24)
        Me.dataControl.TabIndex = 38
        Me.dataControl.Text = "DataNavigator1"
        Me.dataControl.TextStringFormat = "{0} of {1}"
        '
        'taInspectList
        '
        Me.taInspectList.ClearBeforeFill = True
        '
        'frmInspectList
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(378, 423)
        Me.Controls.Add(Me.gridSafeConnect)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.dataControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInspectList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Safety Inspections"
        CType(Me.gridSafeConnect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInspectList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridSafeConnect As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsInspectList As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblCurrentRecord As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents colItem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dataControl As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents taInspectList As BellaVel.ObmeRelDataSetTableAdapters.InspectListTableAdapter
    Friend WithEvents colListID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
End Class
