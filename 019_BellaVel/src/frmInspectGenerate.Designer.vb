<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInspectGenerate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInspectGenerate))
        Me.gridGenerated = New DevExpress.XtraGrid.GridControl()
        Me.bsInspections = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.gridInspections = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInspectionID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateInspected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecurranceInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecurrXX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComments = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGenerated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInspector1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInspector2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInspector3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colListName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colListID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnGenerate = New DevExpress.XtraEditors.SimpleButton()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPrintAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintSelected = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPreviewSelected = New DevExpress.XtraEditors.SimpleButton()
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.taInspections = New BellaVel.ObmeRelDataSetTableAdapters.InspectionsTableAdapter()
        CType(Me.gridGenerated, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInspections, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridInspections, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridGenerated
        '
        Me.gridGenerated.DataSource = Me.bsInspections
        Me.gridGenerated.Location = New System.Drawing.Point(12, 53)
        Me.gridGenerated.MainView = Me.gridInspections
        Me.gridGenerated.Name = "gridGenerated"
        Me.gridGenerated.Size = New System.Drawing.Size(750, 302)
        Me.gridGenerated.TabIndex = 21
        Me.gridGenerated.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gridInspections})
        '
        'bsInspections
        '
        Me.bsInspections.DataMember = "Inspections"
        Me.bsInspections.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gridInspections
        '
        Me.gridInspections.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInspectionID, Me.colDescription, Me.colStartDate, Me.colDateInspected, Me.colRecurranceInfo, Me.colRecurrXX, Me.colStatus, Me.colComments, Me.colGenerated, Me.colClassification, Me.colLocation, Me.colInspector1, Me.colInspector2, Me.colInspector3, Me.colReference, Me.colListName, Me.colListID})
        Me.gridInspections.GridControl = Me.gridGenerated
        Me.gridInspections.Name = "gridInspections"
        Me.gridInspections.OptionsView.ShowGroupPanel = False
        '
        'colInspectionID
        '
        Me.colInspectionID.FieldName = "InspectionID"
        Me.colInspectionID.Name = "colInspectionID"
        Me.colInspectionID.OptionsColumn.AllowEdit = False
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        '
        'colStartDate
        '
        Me.colStartDate.FieldName = "StartDate"
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.OptionsColumn.AllowEdit = False
        Me.colStartDate.Visible = True
        Me.colStartDate.VisibleIndex = 2
        '
        'colDateInspected
        '
        Me.colDateInspected.FieldName = "DateInspected"
        Me.colDateInspected.Name = "colDateInspected"
        Me.colDateInspected.OptionsColumn.AllowEdit = False
        '
        'colRecurranceInfo
        '
        Me.colRecurranceInfo.FieldName = "RecurranceInfo"
        Me.colRecurranceInfo.Name = "colRecurranceInfo"
        Me.colRecurranceInfo.OptionsColumn.AllowEdit = False
        Me.colRecurranceInfo.Visible = True
        Me.colRecurranceInfo.VisibleIndex = 3
        '
        'colRecurrXX
        '
        Me.colRecurrXX.FieldName = "RecurrXX"
        Me.colRecurrXX.Name = "colRecurrXX"
        Me.colRecurrXX.OptionsColumn.AllowEdit = False
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        '
        'colComments
        '
        Me.colComments.FieldName = "Comments"
        Me.colComments.Name = "colComments"
        Me.colComments.OptionsColumn.AllowEdit = False
        '
        'colGenerated
        '
        Me.colGenerated.FieldName = "Generated"
        Me.colGenerated.Name = "colGenerated"
        Me.colGenerated.OptionsColumn.AllowEdit = False
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 4
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.OptionsColumn.AllowEdit = False
        Me.colLocation.Visible = True
        Me.colLocation.VisibleIndex = 5
        '
        'colInspector1
        '
        Me.colInspector1.FieldName = "Inspector1"
        Me.colInspector1.Name = "colInspector1"
        Me.colInspector1.OptionsColumn.AllowEdit = False
        '
        'colInspector2
        '
        Me.colInspector2.FieldName = "Inspector2"
        Me.colInspector2.Name = "colInspector2"
        Me.colInspector2.OptionsColumn.AllowEdit = False
        '
        'colInspector3
        '
        Me.colInspector3.FieldName = "Inspector3"
        Me.colInspector3.Name = "colInspector3"
        Me.colInspector3.OptionsColumn.AllowEdit = False
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 0
        '
        'colListName
        '
        Me.colListName.FieldName = "ListName"
        Me.colListName.Name = "colListName"
        Me.colListName.OptionsColumn.AllowEdit = False
        '
        'colListID
        '
        Me.colListID.FieldName = "ListID"
        Me.colListID.Name = "colListID"
        Me.colListID.OptionsColumn.AllowEdit = False
        '
        'btnGenerate
        '
        Me.btnGenerate.ImageIndex = 3
        Me.btnGenerate.ImageList = Me.largeImages
        Me.btnGenerate.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnGenerate.Location = New System.Drawing.Point(17, 370)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(101, 38)
        Me.btnGenerate.TabIndex = 20
        Me.btnGenerate.Text = "Generate"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "CloseHeaderAndFooter_32x32h.png")
        Me.largeImages.Images.SetKeyName(1, "Inspect_Preview32h.png")
        Me.largeImages.Images.SetKeyName(2, "Inspect_PrintOne32h.png")
        Me.largeImages.Images.SetKeyName(3, "Inspections_32h.png")
        Me.largeImages.Images.SetKeyName(4, "InspectPrintAll_32h.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 3
        Me.Label1.ImageList = Me.largeImages
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(304, 29)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "     Generate Inspections"
        '
        'btnPrintAll
        '
        Me.btnPrintAll.ImageIndex = 4
        Me.btnPrintAll.ImageList = Me.largeImages
        Me.btnPrintAll.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPrintAll.Location = New System.Drawing.Point(477, 370)
        Me.btnPrintAll.Name = "btnPrintAll"
        Me.btnPrintAll.Size = New System.Drawing.Size(123, 38)
        Me.btnPrintAll.TabIndex = 19
        Me.btnPrintAll.Text = "Print All"
        '
        'btnPrintSelected
        '
        Me.btnPrintSelected.ImageIndex = 2
        Me.btnPrintSelected.ImageList = Me.largeImages
        Me.btnPrintSelected.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPrintSelected.Location = New System.Drawing.Point(344, 370)
        Me.btnPrintSelected.Name = "btnPrintSelected"
        Me.btnPrintSelected.Size = New System.Drawing.Size(127, 38)
        Me.btnPrintSelected.TabIndex = 18
        Me.btnPrintSelected.Text = "Print Selected"
        '
        'btnPreviewSelected
        '
        Me.btnPreviewSelected.ImageIndex = 1
        Me.btnPreviewSelected.ImageList = Me.largeImages
        Me.btnPreviewSelected.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPreviewSelected.Location = New System.Drawing.Point(209, 370)
        Me.btnPreviewSelected.Name = "btnPreviewSelected"
        Me.btnPreviewSelected.Size = New System.Drawing.Size(129, 38)
        Me.btnPreviewSelected.TabIndex = 17
        Me.btnPreviewSelected.Text = "Preview Selected"
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.Append.Visible = False
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.Buttons.Remove.Visible = False
        Me.DataNavigator1.DataSource = Me.bsInspections
        Me.DataNavigator1.Location = New System.Drawing.Point(577, 19)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(185, 19)
        Me.DataNavigator1.TabIndex = 16
        Me.DataNavigator1.Text = "DataNavigator1"
        Me.DataNavigator1.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.[End]
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImageIndex = 0
        Me.btnClose.ImageList = Me.largeImages
        Me.btnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClose.Location = New System.Drawing.Point(678, 370)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(89, 38)
        Me.btnClose.TabIndex = 22
        Me.btnClose.Text = "Close"
        '
        'taInspections
        '
        Me.taInspections.ClearBeforeFill = True
        '
        'frmInspectGenerate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(782, 423)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gridGenerated)
        Me.Controls.Add(Me.btnGenerate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnPrintAll)
        Me.Controls.Add(Me.btnPrintSelected)
        Me.Controls.Add(Me.btnPreviewSelected)
        Me.Controls.Add(Me.DataNavigator1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInspectGenerate"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Generate Inspections"
        CType(Me.gridGenerated, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInspections, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridInspections, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridGenerated As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridInspections As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnGenerate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnPrintAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintSelected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPreviewSelected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsInspections As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    Friend WithEvents taInspections As BellaVel.ObmeRelDataSetTableAdapters.InspectionsTableAdapter
    Friend WithEvents colInspectionID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateInspected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecurranceInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecurrXX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComments As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGenerated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInspector1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInspector2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInspector3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colListName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colListID As DevExpress.XtraGrid.Columns.GridColumn
End Class
