<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInsLookup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInsLookup))
        Me.colInstructions = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInstructID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInsType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInsGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.bsInstructions = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCWorkDataSet = New JaltaVan.MCWorkDataSet()
        Me.dataInstructions = New DevExpress.XtraEditors.DataNavigator()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCurrentRecord = New System.Windows.Forms.Label()
        Me.taInstructions = New JaltaVan.MCWorkDataSetTableAdapters.InstructionsTableAdapter()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInstructions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCWorkDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'colInstructions
        '
        Me.colInstructions.FieldName = "Instructions"
        Me.colInstructions.Name = "colInstructions"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInstructID, Me.colInsType, Me.colTitle, Me.colInstructions, Me.colInsGroup})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupCount = 1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colInsGroup, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colInstructID
        '
        Me.colInstructID.FieldName = "InstructID"
        Me.colInstructID.Name = "colInstructID"
        '
        'colInsType
        '
        Me.colInsType.FieldName = "InsType"
        Me.colInsType.Name = "colInsType"
        '
        'colTitle
        '
        Me.colTitle.FieldName = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 0
        Me.colTitle.Width = 346
        '
        'colInsGroup
        '
        Me.colInsGroup.FieldName = "InsGroup"
        Me.colInsGroup.Name = "colInsGroup"
        Me.colInsGroup.Visible = True
        Me.colInsGroup.VisibleIndex = 0
        Me.colInsGroup.Width = 121
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsInstructions
        Me.GridControl1.Location = New System.Drawing.Point(14, 50)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(440, 348)
        Me.GridControl1.TabIndex = 32
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsInstructions
        '
        Me.bsInstructions.DataMember = "Instructions"
        Me.bsInstructions.DataSource = Me.MCWorkDataSet
        '
        'MCWorkDataSet
        '
        Me.MCWorkDataSet.DataSetName = "MCWorkDataSet"
        Me.MCWorkDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dataInstructions
        '
        Me.dataInstructions.Buttons.Append.Visible = False
        Me.dataInstructions.Buttons.CancelEdit.Visible = False
        Me.dataInstructions.Buttons.EndEdit.Visible = False
        Me.dataInstructions.Buttons.Remove.Visible = False
        Me.dataInstructions.DataSource = Me.bsInstructions
        Me.dataInstructions.Location = New System.Drawing.Point(14, 407)
        Me.dataInstructions.Name = "dataInstructions"
        Me.dataInstructions.Size = New System.Drawing.Size(200, 24)
        Me.dataInstructions.TabIndex = 33
        Me.dataInstructions.Text = "DataNavigator1"
        Me.dataInstructions.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        Me.dataInstructions.TextStringFormat = "Rec {0} of {1}"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ImageIndex = 0
        Me.Label2.ImageList = Me.LargeImages
        Me.Label2.Location = New System.Drawing.Point(9, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(261, 25)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "       Safety Instructions "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "book_open2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Close2_32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(380, 407)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(74, 35)
        Me.btnCancel.TabIndex = 29
        Me.btnCancel.Text = "Cancel"
        '
        'btnSelect
        '
        Me.btnSelect.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSelect.ImageIndex = 1
        Me.btnSelect.ImageList = Me.LargeImages
        Me.btnSelect.Location = New System.Drawing.Point(288, 407)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 34)
        Me.btnSelect.TabIndex = 28
        Me.btnSelect.Text = "Select"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblCurrentRecord)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 457)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(478, 22)
        Me.PanelControl2.TabIndex = 30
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
        'taInstructions
        '
        Me.taInstructions.ClearBeforeFill = True
        '
        'frmInsLookup
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(478, 479)
        Me.Controls.Add(Me.dataInstructions)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInsLookup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Safety Instructions Lookup"
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInstructions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCWorkDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents colInstructions As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colInstructID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInsType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInsGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dataInstructions As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblCurrentRecord As System.Windows.Forms.Label
    Friend WithEvents bsInstructions As System.Windows.Forms.BindingSource
    Friend WithEvents MCWorkDataSet As JaltaVan.MCWorkDataSet
    Friend WithEvents taInstructions As JaltaVan.MCWorkDataSetTableAdapters.InstructionsTableAdapter
End Class
