<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssetParts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssetParts))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.bsAsset_Parts = New System.Windows.Forms.BindingSource()
        Me.McMainDataSet1 = New JaltaVan.MCMainDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEquipCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtyNeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator()
        Me.LargeImages = New System.Windows.Forms.ImageList()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblAssetName = New DevExpress.XtraEditors.LabelControl()
        Me.taAsset_Parts = New JaltaVan.MCMainDataSetTableAdapters.Asset_PartsTableAdapter()
        Me.btnViewPart = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAsset_Parts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.McMainDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsAsset_Parts
        Me.GridControl1.Location = New System.Drawing.Point(24, 62)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(610, 362)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsAsset_Parts
        '
        Me.bsAsset_Parts.DataMember = "Asset_Parts"
        Me.bsAsset_Parts.DataSource = Me.McMainDataSet1
        '
        'McMainDataSet1
        '
        Me.McMainDataSet1.DataSetName = "MCMainDataSet"
        Me.McMainDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEquipCnt, Me.colPartCnt, Me.colSubID, Me.colQtyNeed})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colEquipCnt
        '
        Me.colEquipCnt.FieldName = "EquipCnt"
        Me.colEquipCnt.Name = "colEquipCnt"
        Me.colEquipCnt.Visible = True
        Me.colEquipCnt.VisibleIndex = 0
        '
        'colPartCnt
        '
        Me.colPartCnt.FieldName = "PartCnt"
        Me.colPartCnt.Name = "colPartCnt"
        Me.colPartCnt.Visible = True
        Me.colPartCnt.VisibleIndex = 1
        '
        'colSubID
        '
        Me.colSubID.FieldName = "SubID"
        Me.colSubID.Name = "colSubID"
        Me.colSubID.Visible = True
        Me.colSubID.VisibleIndex = 2
        '
        'colQtyNeed
        '
        Me.colQtyNeed.FieldName = "QtyNeed"
        Me.colQtyNeed.Name = "colQtyNeed"
        Me.colQtyNeed.Visible = True
        Me.colQtyNeed.VisibleIndex = 3
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.Location = New System.Drawing.Point(24, 444)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(172, 24)
        Me.DataNavigator1.TabIndex = 1
        Me.DataNavigator1.Text = "DataNavigator1"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Bill_of_Materials_32h.png")
        '
        'lblFormTitle
        '
        Me.lblFormTitle.AutoSize = True
        Me.lblFormTitle.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.ImageIndex = 2
        Me.lblFormTitle.ImageList = Me.LargeImages
        Me.lblFormTitle.Location = New System.Drawing.Point(24, 13)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(329, 29)
        Me.lblFormTitle.TabIndex = 2
        Me.lblFormTitle.Text = "      Asset's Bill of Materials"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImageIndex = 0
        Me.btnClose.ImageList = Me.LargeImages
        Me.btnClose.Location = New System.Drawing.Point(543, 430)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(91, 42)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblAssetName)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 478)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(662, 24)
        Me.PanelControl1.TabIndex = 4
        '
        'lblAssetName
        '
        Me.lblAssetName.Location = New System.Drawing.Point(9, 4)
        Me.lblAssetName.Name = "lblAssetName"
        Me.lblAssetName.Size = New System.Drawing.Size(108, 13)
        Me.lblAssetName.TabIndex = 0
        Me.lblAssetName.Text = "Asset's Bill of Materials"
        '
        'taAsset_Parts
        '
        Me.taAsset_Parts.ClearBeforeFill = True
        '
        'btnViewPart
        '
        Me.btnViewPart.Location = New System.Drawing.Point(225, 444)
        Me.btnViewPart.Name = "btnViewPart"
        Me.btnViewPart.Size = New System.Drawing.Size(82, 23)
        Me.btnViewPart.TabIndex = 5
        Me.btnViewPart.Text = "View Part"
        '
        'frmAssetParts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(662, 502)
        Me.Controls.Add(Me.btnViewPart)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.DataNavigator1)
        Me.Controls.Add(Me.GridControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAssetParts"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bill of Materials"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAsset_Parts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.McMainDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents lblFormTitle As System.Windows.Forms.Label
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblAssetName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents McMainDataSet1 As JaltaVan.MCMainDataSet
    Friend WithEvents colEquipCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQtyNeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents taAsset_Parts As JaltaVan.MCMainDataSetTableAdapters.Asset_PartsTableAdapter
    Friend WithEvents btnViewPart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsAsset_Parts As System.Windows.Forms.BindingSource
End Class
