<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOLookup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPOLookup))
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.components = New System.ComponentModel.Container()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.dataContacts = New DevExpress.XtraEditors.DataNavigator()
        Me.bsPurchase = New System.Windows.Forms.BindingSource()
        Me.ZalroZaDataSet = New ElleRia.ZalroZaDataSet()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblCurrentRecord = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateRequired = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatePromised = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateOrdered = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPONum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOPrinted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReqPrinted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostTaxes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostFreight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostOther = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsBlanket = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBlanketID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequesterID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuyer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostCenter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCarrier = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApproval1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApproval2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApproval3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUseEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSentEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComments = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerms = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReqNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConfirmation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriority = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateCompleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.taPurchase = New ElleRia.ZalroZaDataSetTableAdapters.PurchaseTableAdapter()
        CType(Me.bsPurchase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(489, 410)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 32
        Me.btnAccept.Text = "Select"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "POBlues32h.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(282, 29)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "      Purchasing Lookup"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(604, 410)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 33
        Me.btnCancel.Text = "Cancel"
        '
        'lblEmployee
        '
        Me.lblEmployee.AutoSize = True
        Me.lblEmployee.Location = New System.Drawing.Point(39, 26)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(97, 13)
        Me.lblEmployee.TabIndex = 30
        Me.lblEmployee.Text = "No Current Record"
        '
        'dataContacts
        '
        Me.dataContacts.Buttons.Append.Visible = False
        Me.dataContacts.Buttons.CancelEdit.Visible = False
        Me.dataContacts.Buttons.EndEdit.Visible = False
        Me.dataContacts.Buttons.Remove.Visible = False
        Me.dataContacts.DataSource = Me.bsPurchase
        Me.dataContacts.Location = New System.Drawing.Point(36, 418)
        Me.dataContacts.Name = "dataContacts"
        Me.dataContacts.Size = New System.Drawing.Size(241, 24)
        Me.dataContacts.TabIndex = 31
        Me.dataContacts.Text = "DataNavigator1"
        Me.dataContacts.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        '
        'bsPurchase
        '
        Me.bsPurchase.DataMember = "Purchase"
        Me.bsPurchase.DataSource = Me.ZalroZaDataSet
        '
        'ZalroZaDataSet
        '
        Me.ZalroZaDataSet.DataSetName = "ZalroZaDataSet"
        Me.ZalroZaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblCurrentRecord)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 453)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(726, 22)
        Me.PanelControl2.TabIndex = 35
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
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsPurchase
        Me.GridControl1.Location = New System.Drawing.Point(16, 53)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(687, 338)
        Me.GridControl1.TabIndex = 36
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colDate, Me.colDateRequired, Me.colDatePromised, Me.colDateOrdered, Me.colPONum, Me.colPOPrinted, Me.colReqPrinted, Me.colCostTaxes, Me.colCostFreight, Me.colCostOther, Me.colCostTotal, Me.colIsBlanket, Me.colIsTaxable, Me.colBlanketID, Me.colRequesterID, Me.colBuyer, Me.colClassification, Me.colCostCenter, Me.colCarrier, Me.colVendorReference, Me.colStatus, Me.colDocType, Me.colApproval1, Me.colApproval2, Me.colApproval3, Me.colInvoiceNo, Me.colUseEmail, Me.colSentEmail, Me.colMailTo, Me.colVendorID, Me.colShipTo, Me.colNotes, Me.colComments, Me.colTerms, Me.colFOB, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colReqNotes, Me.colConfirmation, Me.colProject, Me.colPriority, Me.colDateCompleted})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        '
        'colDate
        '
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 65
        '
        'colDateRequired
        '
        Me.colDateRequired.FieldName = "DateRequired"
        Me.colDateRequired.Name = "colDateRequired"
        '
        'colDatePromised
        '
        Me.colDatePromised.FieldName = "DatePromised"
        Me.colDatePromised.Name = "colDatePromised"
        Me.colDatePromised.Visible = True
        Me.colDatePromised.VisibleIndex = 2
        Me.colDatePromised.Width = 81
        '
        'colDateOrdered
        '
        Me.colDateOrdered.FieldName = "DateOrdered"
        Me.colDateOrdered.Name = "colDateOrdered"
        Me.colDateOrdered.Visible = True
        Me.colDateOrdered.VisibleIndex = 3
        Me.colDateOrdered.Width = 78
        '
        'colPONum
        '
        Me.colPONum.FieldName = "PONum"
        Me.colPONum.Name = "colPONum"
        Me.colPONum.Visible = True
        Me.colPONum.VisibleIndex = 1
        Me.colPONum.Width = 99
        '
        'colPOPrinted
        '
        Me.colPOPrinted.FieldName = "POPrinted"
        Me.colPOPrinted.Name = "colPOPrinted"
        '
        'colReqPrinted
        '
        Me.colReqPrinted.FieldName = "ReqPrinted"
        Me.colReqPrinted.Name = "colReqPrinted"
        '
        'colCostTaxes
        '
        Me.colCostTaxes.FieldName = "CostTaxes"
        Me.colCostTaxes.Name = "colCostTaxes"
        '
        'colCostFreight
        '
        Me.colCostFreight.FieldName = "CostFreight"
        Me.colCostFreight.Name = "colCostFreight"
        '
        'colCostOther
        '
        Me.colCostOther.FieldName = "CostOther"
        Me.colCostOther.Name = "colCostOther"
        '
        'colCostTotal
        '
        Me.colCostTotal.FieldName = "CostTotal"
        Me.colCostTotal.Name = "colCostTotal"
        '
        'colIsBlanket
        '
        Me.colIsBlanket.FieldName = "IsBlanket"
        Me.colIsBlanket.Name = "colIsBlanket"
        '
        'colIsTaxable
        '
        Me.colIsTaxable.FieldName = "IsTaxable"
        Me.colIsTaxable.Name = "colIsTaxable"
        '
        'colBlanketID
        '
        Me.colBlanketID.FieldName = "BlanketID"
        Me.colBlanketID.Name = "colBlanketID"
        '
        'colRequesterID
        '
        Me.colRequesterID.FieldName = "RequesterID"
        Me.colRequesterID.Name = "colRequesterID"
        '
        'colBuyer
        '
        Me.colBuyer.FieldName = "Buyer"
        Me.colBuyer.Name = "colBuyer"
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 4
        Me.colClassification.Width = 150
        '
        'colCostCenter
        '
        Me.colCostCenter.FieldName = "CostCenter"
        Me.colCostCenter.Name = "colCostCenter"
        '
        'colCarrier
        '
        Me.colCarrier.FieldName = "Carrier"
        Me.colCarrier.Name = "colCarrier"
        '
        'colVendorReference
        '
        Me.colVendorReference.FieldName = "VendorReference"
        Me.colVendorReference.Name = "colVendorReference"
        Me.colVendorReference.Visible = True
        Me.colVendorReference.VisibleIndex = 5
        Me.colVendorReference.Width = 131
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 6
        Me.colStatus.Width = 62
        '
        'colDocType
        '
        Me.colDocType.FieldName = "DocType"
        Me.colDocType.Name = "colDocType"
        '
        'colApproval1
        '
        Me.colApproval1.FieldName = "Approval1"
        Me.colApproval1.Name = "colApproval1"
        '
        'colApproval2
        '
        Me.colApproval2.FieldName = "Approval2"
        Me.colApproval2.Name = "colApproval2"
        '
        'colApproval3
        '
        Me.colApproval3.FieldName = "Approval3"
        Me.colApproval3.Name = "colApproval3"
        '
        'colInvoiceNo
        '
        Me.colInvoiceNo.FieldName = "InvoiceNo"
        Me.colInvoiceNo.Name = "colInvoiceNo"
        '
        'colUseEmail
        '
        Me.colUseEmail.FieldName = "UseEmail"
        Me.colUseEmail.Name = "colUseEmail"
        '
        'colSentEmail
        '
        Me.colSentEmail.FieldName = "SentEmail"
        Me.colSentEmail.Name = "colSentEmail"
        '
        'colMailTo
        '
        Me.colMailTo.FieldName = "MailTo"
        Me.colMailTo.Name = "colMailTo"
        '
        'colVendorID
        '
        Me.colVendorID.FieldName = "VendorID"
        Me.colVendorID.Name = "colVendorID"
        '
        'colShipTo
        '
        Me.colShipTo.FieldName = "ShipTo"
        Me.colShipTo.Name = "colShipTo"
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        '
        'colComments
        '
        Me.colComments.FieldName = "Comments"
        Me.colComments.Name = "colComments"
        '
        'colTerms
        '
        Me.colTerms.FieldName = "Terms"
        Me.colTerms.Name = "colTerms"
        '
        'colFOB
        '
        Me.colFOB.FieldName = "FOB"
        Me.colFOB.Name = "colFOB"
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
        'colReqNotes
        '
        Me.colReqNotes.FieldName = "ReqNotes"
        Me.colReqNotes.Name = "colReqNotes"
        '
        'colConfirmation
        '
        Me.colConfirmation.FieldName = "Confirmation"
        Me.colConfirmation.Name = "colConfirmation"
        '
        'colProject
        '
        Me.colProject.FieldName = "Project"
        Me.colProject.Name = "colProject"
        '
        'colPriority
        '
        Me.colPriority.FieldName = "Priority"
        Me.colPriority.Name = "colPriority"
        '
        'colDateCompleted
        '
        Me.colDateCompleted.FieldName = "DateCompleted"
        Me.colDateCompleted.Name = "colDateCompleted"
        '
        'taPurchase
        '
        Me.taPurchase.ClearBeforeFill = True
        '
        'frmPOLookup
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(726, 475)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblEmployee)
        Me.Controls.Add(Me.dataContacts)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPOLookup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Purchase Documents"
        CType(Me.bsPurchase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEmployee As System.Windows.Forms.Label
    Friend WithEvents dataContacts As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblCurrentRecord As System.Windows.Forms.Label
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsPurchase As System.Windows.Forms.BindingSource
    Friend WithEvents ZalroZaDataSet As ElleRia.ZalroZaDataSet
    Friend WithEvents taPurchase As ElleRia.ZalroZaDataSetTableAdapters.PurchaseTableAdapter
    Friend WithEvents colUniqueID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateRequired As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatePromised As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateOrdered As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPONum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOPrinted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReqPrinted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostTaxes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostFreight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostOther As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsBlanket As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBlanketID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuyer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostCenter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCarrier As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApproval1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApproval2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApproval3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUseEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSentEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMailTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComments As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReqNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConfirmation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriority As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateCompleted As DevExpress.XtraGrid.Columns.GridColumn
End Class
