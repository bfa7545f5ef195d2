<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssetWOs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssetWOs))
        Me.lblMainTitle = New System.Windows.Forms.Label()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.bsWorkOrders = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCWorkDataSet = New MCWorkDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWOType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReminderInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomField1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaskID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriority = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstDownTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateCreated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecurXX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGenerateWhenDone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGenerated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssign1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssign2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssign3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequester = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequesterEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequesterPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepairCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequesterSendMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAutoEmailAllow = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAutoEmailSent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPMMember = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPMGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserCap1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserCap2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserVal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserVal2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSafetyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComments1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompletionDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompletedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInspectedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAuditGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeterValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNextMeter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActualDownTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDelays = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHistory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostLabor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostContractor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostParts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostTaxes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostOther = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManagerID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeterWarning = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChildID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecurranceInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboFilterBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.taWorkOrders = New MCWorkDataSetTableAdapters.WorkOrdersTableAdapter()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWorkOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCWorkDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFilterBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMainTitle
        '
        Me.lblMainTitle.AutoSize = True
        Me.lblMainTitle.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMainTitle.ImageIndex = 0
        Me.lblMainTitle.ImageList = Me.largeImages
        Me.lblMainTitle.Location = New System.Drawing.Point(19, 12)
        Me.lblMainTitle.Name = "lblMainTitle"
        Me.lblMainTitle.Size = New System.Drawing.Size(295, 29)
        Me.lblMainTitle.TabIndex = 0
        Me.lblMainTitle.Text = "      Asset's Work Orders"
        Me.lblMainTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "WO_Asset_Blue_32b_h.png")
        Me.largeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.largeImages.Images.SetKeyName(2, "PrintPreview_32h.png")
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsWorkOrders
        Me.GridControl1.Location = New System.Drawing.Point(24, 56)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(638, 347)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsWorkOrders
        '
        Me.bsWorkOrders.DataMember = "WorkOrders"
        Me.bsWorkOrders.DataSource = Me.MCWorkDataSet
        '
        'MCWorkDataSet
        '
        Me.MCWorkDataSet.DataSetName = "MCWorkDataSet"
        Me.MCWorkDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colWOType, Me.colStartDate, Me.colEndDate, Me.colSubject, Me.colLocation, Me.colDescription, Me.colStatus, Me.colLabel, Me.colResourceID, Me.colReminderInfo, Me.colCustomField1, Me.colTaskID, Me.colPriority, Me.colEstDownTime, Me.colDateCreated, Me.colStartTime, Me.colEndTime, Me.colRecurXX, Me.colGenerateWhenDone, Me.colGenerated, Me.colAssetID, Me.colAssetType, Me.colAssetName, Me.colAssign1, Me.colAssign2, Me.colAssign3, Me.colRequester, Me.colRequesterEmail, Me.colRequesterPhone, Me.colClassification, Me.colRepairCode, Me.colAccount, Me.colProject, Me.colRequesterSendMail, Me.colAutoEmailAllow, Me.colAutoEmailSent, Me.colPMMember, Me.colPMGroupID, Me.colUserCap1, Me.colUserCap2, Me.colUserVal1, Me.colUserVal2, Me.colSafetyID, Me.colComments1, Me.colCompletionDate, Me.colCompletedBy, Me.colInspectedBy, Me.colAuditGroupID, Me.colMeterValue, Me.colNextMeter, Me.colActualDownTime, Me.colDelays, Me.colHistory, Me.colCostLabor, Me.colCostContractor, Me.colCostParts, Me.colCostTaxes, Me.colCostOther, Me.colCostTotal, Me.colManagerID, Me.colMeterWarning, Me.colParentID, Me.colChildID, Me.colRecurranceInfo})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        '
        'colWOType
        '
        Me.colWOType.FieldName = "WOType"
        Me.colWOType.Name = "colWOType"
        '
        'colStartDate
        '
        Me.colStartDate.FieldName = "StartDate"
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.Visible = True
        Me.colStartDate.VisibleIndex = 3
        Me.colStartDate.Width = 68
        '
        'colEndDate
        '
        Me.colEndDate.FieldName = "EndDate"
        Me.colEndDate.Name = "colEndDate"
        Me.colEndDate.Visible = True
        Me.colEndDate.VisibleIndex = 4
        Me.colEndDate.Width = 63
        '
        'colSubject
        '
        Me.colSubject.FieldName = "Subject"
        Me.colSubject.Name = "colSubject"
        Me.colSubject.Visible = True
        Me.colSubject.VisibleIndex = 1
        Me.colSubject.Width = 170
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.Visible = True
        Me.colLocation.VisibleIndex = 2
        Me.colLocation.Width = 131
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        '
        'colLabel
        '
        Me.colLabel.FieldName = "Label"
        Me.colLabel.Name = "colLabel"
        '
        'colResourceID
        '
        Me.colResourceID.FieldName = "ResourceID"
        Me.colResourceID.Name = "colResourceID"
        '
        'colReminderInfo
        '
        Me.colReminderInfo.FieldName = "ReminderInfo"
        Me.colReminderInfo.Name = "colReminderInfo"
        '
        'colCustomField1
        '
        Me.colCustomField1.FieldName = "CustomField1"
        Me.colCustomField1.Name = "colCustomField1"
        '
        'colTaskID
        '
        Me.colTaskID.FieldName = "TaskID"
        Me.colTaskID.Name = "colTaskID"
        Me.colTaskID.Visible = True
        Me.colTaskID.VisibleIndex = 0
        Me.colTaskID.Width = 80
        '
        'colPriority
        '
        Me.colPriority.FieldName = "Priority"
        Me.colPriority.Name = "colPriority"
        '
        'colEstDownTime
        '
        Me.colEstDownTime.FieldName = "EstDownTime"
        Me.colEstDownTime.Name = "colEstDownTime"
        '
        'colDateCreated
        '
        Me.colDateCreated.FieldName = "DateCreated"
        Me.colDateCreated.Name = "colDateCreated"
        '
        'colStartTime
        '
        Me.colStartTime.FieldName = "StartTime"
        Me.colStartTime.Name = "colStartTime"
        '
        'colEndTime
        '
        Me.colEndTime.FieldName = "EndTime"
        Me.colEndTime.Name = "colEndTime"
        '
        'colRecurXX
        '
        Me.colRecurXX.FieldName = "RecurXX"
        Me.colRecurXX.Name = "colRecurXX"
        '
        'colGenerateWhenDone
        '
        Me.colGenerateWhenDone.FieldName = "GenerateWhenDone"
        Me.colGenerateWhenDone.Name = "colGenerateWhenDone"
        '
        'colGenerated
        '
        Me.colGenerated.FieldName = "Generated"
        Me.colGenerated.Name = "colGenerated"
        '
        'colAssetID
        '
        Me.colAssetID.FieldName = "AssetID"
        Me.colAssetID.Name = "colAssetID"
        '
        'colAssetType
        '
        Me.colAssetType.FieldName = "AssetType"
        Me.colAssetType.Name = "colAssetType"
        '
        'colAssetName
        '
        Me.colAssetName.FieldName = "AssetName"
        Me.colAssetName.Name = "colAssetName"
        '
        'colAssign1
        '
        Me.colAssign1.FieldName = "Assign1"
        Me.colAssign1.Name = "colAssign1"
        '
        'colAssign2
        '
        Me.colAssign2.FieldName = "Assign2"
        Me.colAssign2.Name = "colAssign2"
        '
        'colAssign3
        '
        Me.colAssign3.FieldName = "Assign3"
        Me.colAssign3.Name = "colAssign3"
        '
        'colRequester
        '
        Me.colRequester.FieldName = "Requester"
        Me.colRequester.Name = "colRequester"
        '
        'colRequesterEmail
        '
        Me.colRequesterEmail.FieldName = "RequesterEmail"
        Me.colRequesterEmail.Name = "colRequesterEmail"
        '
        'colRequesterPhone
        '
        Me.colRequesterPhone.FieldName = "RequesterPhone"
        Me.colRequesterPhone.Name = "colRequesterPhone"
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        '
        'colRepairCode
        '
        Me.colRepairCode.FieldName = "RepairCode"
        Me.colRepairCode.Name = "colRepairCode"
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        '
        'colProject
        '
        Me.colProject.FieldName = "Project"
        Me.colProject.Name = "colProject"
        '
        'colRequesterSendMail
        '
        Me.colRequesterSendMail.FieldName = "RequesterSendMail"
        Me.colRequesterSendMail.Name = "colRequesterSendMail"
        '
        'colAutoEmailAllow
        '
        Me.colAutoEmailAllow.FieldName = "AutoEmailAllow"
        Me.colAutoEmailAllow.Name = "colAutoEmailAllow"
        '
        'colAutoEmailSent
        '
        Me.colAutoEmailSent.FieldName = "AutoEmailSent"
        Me.colAutoEmailSent.Name = "colAutoEmailSent"
        '
        'colPMMember
        '
        Me.colPMMember.FieldName = "PMMember"
        Me.colPMMember.Name = "colPMMember"
        '
        'colPMGroupID
        '
        Me.colPMGroupID.FieldName = "PMGroupID"
        Me.colPMGroupID.Name = "colPMGroupID"
        '
        'colUserCap1
        '
        Me.colUserCap1.FieldName = "UserCap1"
        Me.colUserCap1.Name = "colUserCap1"
        '
        'colUserCap2
        '
        Me.colUserCap2.FieldName = "UserCap2"
        Me.colUserCap2.Name = "colUserCap2"
        '
        'colUserVal1
        '
        Me.colUserVal1.FieldName = "UserVal1"
        Me.colUserVal1.Name = "colUserVal1"
        '
        'colUserVal2
        '
        Me.colUserVal2.FieldName = "UserVal2"
        Me.colUserVal2.Name = "colUserVal2"
        '
        'colSafetyID
        '
        Me.colSafetyID.FieldName = "SafetyID"
        Me.colSafetyID.Name = "colSafetyID"
        '
        'colComments1
        '
        Me.colComments1.FieldName = "Comments1"
        Me.colComments1.Name = "colComments1"
        '
        'colCompletionDate
        '
        Me.colCompletionDate.FieldName = "CompletionDate"
        Me.colCompletionDate.Name = "colCompletionDate"
        Me.colCompletionDate.Visible = True
        Me.colCompletionDate.VisibleIndex = 5
        '
        'colCompletedBy
        '
        Me.colCompletedBy.FieldName = "CompletedBy"
        Me.colCompletedBy.Name = "colCompletedBy"
        '
        'colInspectedBy
        '
        Me.colInspectedBy.FieldName = "InspectedBy"
        Me.colInspectedBy.Name = "colInspectedBy"
        '
        'colAuditGroupID
        '
        Me.colAuditGroupID.FieldName = "AuditGroupID"
        Me.colAuditGroupID.Name = "colAuditGroupID"
        '
        'colMeterValue
        '
        Me.colMeterValue.FieldName = "MeterValue"
        Me.colMeterValue.Name = "colMeterValue"
        '
        'colNextMeter
        '
        Me.colNextMeter.FieldName = "NextMeter"
        Me.colNextMeter.Name = "colNextMeter"
        '
        'colActualDownTime
        '
        Me.colActualDownTime.FieldName = "ActualDownTime"
        Me.colActualDownTime.Name = "colActualDownTime"
        '
        'colDelays
        '
        Me.colDelays.FieldName = "Delays"
        Me.colDelays.Name = "colDelays"
        '
        'colHistory
        '
        Me.colHistory.FieldName = "History"
        Me.colHistory.Name = "colHistory"
        '
        'colCostLabor
        '
        Me.colCostLabor.FieldName = "CostLabor"
        Me.colCostLabor.Name = "colCostLabor"
        '
        'colCostContractor
        '
        Me.colCostContractor.FieldName = "CostContractor"
        Me.colCostContractor.Name = "colCostContractor"
        '
        'colCostParts
        '
        Me.colCostParts.FieldName = "CostParts"
        Me.colCostParts.Name = "colCostParts"
        '
        'colCostTaxes
        '
        Me.colCostTaxes.FieldName = "CostTaxes"
        Me.colCostTaxes.Name = "colCostTaxes"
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
        'colManagerID
        '
        Me.colManagerID.FieldName = "ManagerID"
        Me.colManagerID.Name = "colManagerID"
        '
        'colMeterWarning
        '
        Me.colMeterWarning.FieldName = "MeterWarning"
        Me.colMeterWarning.Name = "colMeterWarning"
        '
        'colParentID
        '
        Me.colParentID.FieldName = "ParentID"
        Me.colParentID.Name = "colParentID"
        '
        'colChildID
        '
        Me.colChildID.FieldName = "ChildID"
        Me.colChildID.Name = "colChildID"
        '
        'colRecurranceInfo
        '
        Me.colRecurranceInfo.FieldName = "RecurranceInfo"
        Me.colRecurranceInfo.Name = "colRecurranceInfo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(449, 409)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Filter By:"
        '
        'cboFilterBy
        '
        Me.cboFilterBy.EditValue = "All Open"
        Me.cboFilterBy.Location = New System.Drawing.Point(556, 409)
        Me.cboFilterBy.Name = "cboFilterBy"
        Me.cboFilterBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFilterBy.Properties.Items.AddRange(New Object() {"All Open", "Completed", "View All"})
        Me.cboFilterBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFilterBy.Size = New System.Drawing.Size(106, 20)
        Me.cboFilterBy.TabIndex = 3
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.Append.Visible = False
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.Buttons.Remove.Visible = False
        Me.DataNavigator1.DataSource = Me.bsWorkOrders
        Me.DataNavigator1.Location = New System.Drawing.Point(24, 409)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(172, 24)
        Me.DataNavigator1.TabIndex = 4
        Me.DataNavigator1.Text = "DataNavigator1"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImageIndex = 1
        Me.btnClose.ImageList = Me.largeImages
        Me.btnClose.Location = New System.Drawing.Point(556, 442)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(106, 43)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "Close"
        '
        'btnPrint
        '
        Me.btnPrint.ImageIndex = 2
        Me.btnPrint.ImageList = Me.largeImages
        Me.btnPrint.Location = New System.Drawing.Point(24, 442)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(106, 43)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "Print Preview"
        '
        'taWorkOrders
        '
        Me.taWorkOrders.ClearBeforeFill = True
        '
        'frmAssetWOs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(686, 497)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.DataNavigator1)
        Me.Controls.Add(Me.cboFilterBy)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.lblMainTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAssetWOs"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Asset's Work Orders"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWorkOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCWorkDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFilterBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMainTitle As System.Windows.Forms.Label
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboFilterBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsWorkOrders As System.Windows.Forms.BindingSource
    Friend WithEvents MCWorkDataSet As MCWorkDataSet
    Friend WithEvents taWorkOrders As MCWorkDataSetTableAdapters.WorkOrdersTableAdapter
    Friend WithEvents colUniqueID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWOType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLabel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResourceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReminderInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCustomField1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaskID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriority As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstDownTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateCreated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecurXX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGenerateWhenDone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGenerated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssign1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssign2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssign3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequester As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepairCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterSendMail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAutoEmailAllow As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAutoEmailSent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPMMember As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPMGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserCap1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserCap2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserVal1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserVal2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSafetyID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComments1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompletionDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompletedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInspectedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAuditGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeterValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNextMeter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActualDownTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDelays As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHistory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostLabor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostContractor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostParts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostTaxes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostOther As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManagerID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeterWarning As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChildID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecurranceInfo As DevExpress.XtraGrid.Columns.GridColumn
End Class
