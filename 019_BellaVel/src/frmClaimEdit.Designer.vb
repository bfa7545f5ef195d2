<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClaimEdit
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClaimEdit))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.groupIncident = New DevExpress.XtraEditors.GroupControl()
        Me.dateIncident = New DevExpress.XtraEditors.DateEdit()
        Me.bsCompensation = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.txtIncReference = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtInjuries = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmployeeName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabPayments = New DevExpress.XtraTab.XtraTabPage()
        Me.txtClaimAmount = New DevExpress.XtraEditors.TextEdit()
        Me.btnUpdateTotal = New DevExpress.XtraEditors.SimpleButton()
        Me.dataClaims = New DevExpress.XtraEditors.DataNavigator()
        Me.bsCompCosts = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridPayments = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCostID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaimID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMemo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabSummary = New DevExpress.XtraTab.XtraTabPage()
        Me.txtInsCarrier = New DevExpress.XtraEditors.ButtonEdit()
        Me.lblInsCarrier = New DevExpress.XtraEditors.LabelControl()
        Me.ckClaimClosed = New DevExpress.XtraEditors.CheckEdit()
        Me.dateClosed = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.dateOpened = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtClaimNumber = New DevExpress.XtraEditors.TextEdit()
        Me.lblNumber = New DevExpress.XtraEditors.LabelControl()
        Me.tabMedical = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEditCondition = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLastCondition = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.dateLastExamine = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPhysician = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.tabNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEditNotes = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrevious = New DevExpress.XtraEditors.SimpleButton()
        Me.lblReportName = New System.Windows.Forms.Label()
        Me.taCompensation = New BellaVel.ObmeRelDataSetTableAdapters.CompensationTableAdapter()
        Me.taCompCosts = New BellaVel.ObmeRelDataSetTableAdapters.CompCostsTableAdapter()
        CType(Me.groupIncident, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupIncident.SuspendLayout()
        CType(Me.dateIncident.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIncident.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCompensation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInjuries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabPayments.SuspendLayout()
        CType(Me.txtClaimAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCompCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSummary.SuspendLayout()
        CType(Me.txtInsCarrier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckClaimClosed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateClosed.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateClosed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateOpened.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateOpened.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClaimNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMedical.SuspendLayout()
        CType(Me.txtLastCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateLastExamine.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateLastExamine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhysician.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNotes.SuspendLayout()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'groupIncident
        '
        Me.groupIncident.Controls.Add(Me.dateIncident)
        Me.groupIncident.Controls.Add(Me.txtIncReference)
        Me.groupIncident.Controls.Add(Me.LabelControl4)
        Me.groupIncident.Controls.Add(Me.LabelControl3)
        Me.groupIncident.Controls.Add(Me.txtInjuries)
        Me.groupIncident.Controls.Add(Me.LabelControl2)
        Me.groupIncident.Controls.Add(Me.txtEmployeeName)
        Me.groupIncident.Controls.Add(Me.LabelControl1)
        Me.groupIncident.Location = New System.Drawing.Point(12, 53)
        Me.groupIncident.Name = "groupIncident"
        Me.groupIncident.Size = New System.Drawing.Size(609, 85)
        Me.groupIncident.TabIndex = 1
        Me.groupIncident.Text = "Incident Summary"
        '
        'dateIncident
        '
        Me.dateIncident.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "DateIncident", True))
        Me.dateIncident.EditValue = Nothing
        Me.dateIncident.Location = New System.Drawing.Point(486, 25)
        Me.dateIncident.Name = "dateIncident"
        Me.dateIncident.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateIncident.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateIncident.Properties.ReadOnly = True
        Me.dateIncident.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.dateIncident.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.dateIncident.Size = New System.Drawing.Size(100, 20)
        Me.dateIncident.TabIndex = 8
        '
        'bsCompensation
        '
        Me.bsCompensation.DataMember = "Compensation"
        Me.bsCompensation.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtIncReference
        '
        Me.txtIncReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "IncReference", True))
        Me.txtIncReference.Location = New System.Drawing.Point(486, 51)
        Me.txtIncReference.Name = "txtIncReference"
        Me.txtIncReference.Properties.ReadOnly = True
        Me.txtIncReference.Size = New System.Drawing.Size(100, 20)
        Me.txtIncReference.TabIndex = 7
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(382, 51)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Reference"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(382, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Date of Incident"
        '
        'txtInjuries
        '
        Me.txtInjuries.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "Injuries", True))
        Me.txtInjuries.Location = New System.Drawing.Point(122, 51)
        Me.txtInjuries.Name = "txtInjuries"
        Me.txtInjuries.Properties.ReadOnly = True
        Me.txtInjuries.Size = New System.Drawing.Size(235, 20)
        Me.txtInjuries.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 51)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Nature of Injuries"
        '
        'txtEmployeeName
        '
        Me.txtEmployeeName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "Name", True))
        Me.txtEmployeeName.Location = New System.Drawing.Point(122, 25)
        Me.txtEmployeeName.Name = "txtEmployeeName"
        Me.txtEmployeeName.Properties.ReadOnly = True
        Me.txtEmployeeName.Size = New System.Drawing.Size(235, 20)
        Me.txtEmployeeName.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 25)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Employee Name"
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(15, 149)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabPayments
        Me.TabControl.Size = New System.Drawing.Size(612, 199)
        Me.TabControl.TabIndex = 3
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPayments, Me.tabSummary, Me.tabMedical, Me.tabNotes})
        '
        'tabPayments
        '
        Me.tabPayments.Controls.Add(Me.txtClaimAmount)
        Me.tabPayments.Controls.Add(Me.btnUpdateTotal)
        Me.tabPayments.Controls.Add(Me.dataClaims)
        Me.tabPayments.Controls.Add(Me.gridPayments)
        Me.tabPayments.Name = "tabPayments"
        Me.tabPayments.Size = New System.Drawing.Size(606, 171)
        Me.tabPayments.Text = "Activities History"
        '
        'txtClaimAmount
        '
        Me.txtClaimAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "Total", True))
        Me.txtClaimAmount.Location = New System.Drawing.Point(455, 143)
        Me.txtClaimAmount.Name = "txtClaimAmount"
        Me.txtClaimAmount.Size = New System.Drawing.Size(94, 20)
        Me.txtClaimAmount.TabIndex = 5
        '
        'btnUpdateTotal
        '
        Me.btnUpdateTotal.Location = New System.Drawing.Point(352, 143)
        Me.btnUpdateTotal.Name = "btnUpdateTotal"
        Me.btnUpdateTotal.Size = New System.Drawing.Size(75, 19)
        Me.btnUpdateTotal.TabIndex = 4
        Me.btnUpdateTotal.Text = "Update Total"
        '
        'dataClaims
        '
        Me.dataClaims.DataSource = Me.bsCompCosts
        Me.dataClaims.Location = New System.Drawing.Point(56, 143)
        Me.dataClaims.Name = "dataClaims"
        Me.dataClaims.Size = New System.Drawing.Size(192, 19)
        Me.dataClaims.TabIndex = 3
        Me.dataClaims.Text = "DataNavigator1"
        '
        'bsCompCosts
        '
        Me.bsCompCosts.DataMember = "CompCosts"
        Me.bsCompCosts.DataSource = Me.ObmeRelDataSet
        '
        'gridPayments
        '
        Me.gridPayments.DataSource = Me.bsCompCosts
        Me.gridPayments.Location = New System.Drawing.Point(56, 11)
        Me.gridPayments.MainView = Me.GridView1
        Me.gridPayments.Name = "gridPayments"
        Me.gridPayments.Size = New System.Drawing.Size(493, 126)
        Me.gridPayments.TabIndex = 2
        Me.gridPayments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCostID, Me.colClaimID, Me.colAmount, Me.colDate, Me.colMemo})
        Me.GridView1.GridControl = Me.gridPayments
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colCostID
        '
        Me.colCostID.FieldName = "CostID"
        Me.colCostID.Name = "colCostID"
        '
        'colClaimID
        '
        Me.colClaimID.FieldName = "ClaimID"
        Me.colClaimID.Name = "colClaimID"
        '
        'colAmount
        '
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        Me.colAmount.Width = 85
        '
        'colDate
        '
        Me.colDate.Caption = "Date"
        Me.colDate.FieldName = "RecDate"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 73
        '
        'colMemo
        '
        Me.colMemo.Caption = "Memo"
        Me.colMemo.FieldName = "recMemo"
        Me.colMemo.Name = "colMemo"
        Me.colMemo.Visible = True
        Me.colMemo.VisibleIndex = 1
        Me.colMemo.Width = 314
        '
        'tabSummary
        '
        Me.tabSummary.Controls.Add(Me.txtInsCarrier)
        Me.tabSummary.Controls.Add(Me.lblInsCarrier)
        Me.tabSummary.Controls.Add(Me.ckClaimClosed)
        Me.tabSummary.Controls.Add(Me.dateClosed)
        Me.tabSummary.Controls.Add(Me.LabelControl7)
        Me.tabSummary.Controls.Add(Me.dateOpened)
        Me.tabSummary.Controls.Add(Me.LabelControl6)
        Me.tabSummary.Controls.Add(Me.txtClaimNumber)
        Me.tabSummary.Controls.Add(Me.lblNumber)
        Me.tabSummary.Name = "tabSummary"
        Me.tabSummary.Size = New System.Drawing.Size(606, 171)
        Me.tabSummary.Text = "Specifics"
        '
        'txtInsCarrier
        '
        Me.txtInsCarrier.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsCompensation, "CarrierID", True))
        Me.txtInsCarrier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "InsCarrier", True))
        Me.txtInsCarrier.Location = New System.Drawing.Point(413, 47)
        Me.txtInsCarrier.Name = "txtInsCarrier"
        Me.txtInsCarrier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtInsCarrier.Size = New System.Drawing.Size(171, 20)
        Me.txtInsCarrier.TabIndex = 8
        '
        'lblInsCarrier
        '
        Me.lblInsCarrier.Location = New System.Drawing.Point(282, 50)
        Me.lblInsCarrier.Name = "lblInsCarrier"
        Me.lblInsCarrier.Size = New System.Drawing.Size(84, 13)
        Me.lblInsCarrier.TabIndex = 7
        Me.lblInsCarrier.Text = "Insurance Carrier"
        '
        'ckClaimClosed
        '
        Me.ckClaimClosed.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "Completed", True))
        Me.ckClaimClosed.Location = New System.Drawing.Point(454, 113)
        Me.ckClaimClosed.Name = "ckClaimClosed"
        Me.ckClaimClosed.Properties.Caption = "Claim Closed"
        Me.ckClaimClosed.Size = New System.Drawing.Size(86, 15)
        Me.ckClaimClosed.TabIndex = 6
        '
        'dateClosed
        '
        Me.dateClosed.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "DateClosed", True))
        Me.dateClosed.EditValue = Nothing
        Me.dateClosed.Location = New System.Drawing.Point(161, 108)
        Me.dateClosed.Name = "dateClosed"
        Me.dateClosed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateClosed.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateClosed.Size = New System.Drawing.Size(106, 20)
        Me.dateClosed.TabIndex = 5
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(31, 111)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl7.TabIndex = 4
        Me.LabelControl7.Text = "Date Claim Closed"
        '
        'dateOpened
        '
        Me.dateOpened.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "DateOpen", True))
        Me.dateOpened.EditValue = Nothing
        Me.dateOpened.Location = New System.Drawing.Point(161, 78)
        Me.dateOpened.Name = "dateOpened"
        Me.dateOpened.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOpened.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOpened.Size = New System.Drawing.Size(106, 20)
        Me.dateOpened.TabIndex = 3
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(31, 81)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "Date Claim Opened"
        '
        'txtClaimNumber
        '
        Me.txtClaimNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "ClaimNo", True))
        Me.txtClaimNumber.Location = New System.Drawing.Point(161, 47)
        Me.txtClaimNumber.Name = "txtClaimNumber"
        Me.txtClaimNumber.Size = New System.Drawing.Size(106, 20)
        Me.txtClaimNumber.TabIndex = 1
        '
        'lblNumber
        '
        Me.lblNumber.Location = New System.Drawing.Point(31, 47)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(65, 13)
        Me.lblNumber.TabIndex = 0
        Me.lblNumber.Text = "Claim Number"
        '
        'tabMedical
        '
        Me.tabMedical.Controls.Add(Me.btnEditCondition)
        Me.tabMedical.Controls.Add(Me.txtLastCondition)
        Me.tabMedical.Controls.Add(Me.LabelControl10)
        Me.tabMedical.Controls.Add(Me.dateLastExamine)
        Me.tabMedical.Controls.Add(Me.LabelControl9)
        Me.tabMedical.Controls.Add(Me.txtPhysician)
        Me.tabMedical.Controls.Add(Me.LabelControl8)
        Me.tabMedical.Name = "tabMedical"
        Me.tabMedical.Size = New System.Drawing.Size(606, 171)
        Me.tabMedical.Text = "Medical"
        '
        'btnEditCondition
        '
        Me.btnEditCondition.Location = New System.Drawing.Point(484, 113)
        Me.btnEditCondition.Name = "btnEditCondition"
        Me.btnEditCondition.Size = New System.Drawing.Size(63, 23)
        Me.btnEditCondition.TabIndex = 15
        Me.btnEditCondition.Text = "Edit"
        '
        'txtLastCondition
        '
        Me.txtLastCondition.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "ConditionLastExamined", True))
        Me.txtLastCondition.Location = New System.Drawing.Point(150, 101)
        Me.txtLastCondition.Name = "txtLastCondition"
        Me.txtLastCondition.Size = New System.Drawing.Size(316, 51)
        Me.txtLastCondition.TabIndex = 14
        Me.txtLastCondition.UseOptimizedRendering = True
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(150, 82)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(209, 13)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "Condition of Employee when last examined:"
        '
        'dateLastExamine
        '
        Me.dateLastExamine.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "DateLastExamined", True))
        Me.dateLastExamine.EditValue = Nothing
        Me.dateLastExamine.Location = New System.Drawing.Point(300, 52)
        Me.dateLastExamine.Name = "dateLastExamine"
        Me.dateLastExamine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLastExamine.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLastExamine.Size = New System.Drawing.Size(100, 20)
        Me.dateLastExamine.TabIndex = 12
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(150, 55)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl9.TabIndex = 11
        Me.LabelControl9.Text = "Date  of Last Examination"
        '
        'txtPhysician
        '
        Me.txtPhysician.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsCompensation, "DoctorID", True))
        Me.txtPhysician.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "Doctor", True))
        Me.txtPhysician.Location = New System.Drawing.Point(300, 26)
        Me.txtPhysician.Name = "txtPhysician"
        Me.txtPhysician.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtPhysician.Size = New System.Drawing.Size(166, 20)
        Me.txtPhysician.TabIndex = 10
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(150, 29)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl8.TabIndex = 9
        Me.LabelControl8.Text = "Attending Physician"
        '
        'tabNotes
        '
        Me.tabNotes.Controls.Add(Me.btnEditNotes)
        Me.tabNotes.Controls.Add(Me.txtNotes)
        Me.tabNotes.Name = "tabNotes"
        Me.tabNotes.Size = New System.Drawing.Size(606, 171)
        Me.tabNotes.Text = "Notes"
        '
        'btnEditNotes
        '
        Me.btnEditNotes.Location = New System.Drawing.Point(506, 141)
        Me.btnEditNotes.Name = "btnEditNotes"
        Me.btnEditNotes.Size = New System.Drawing.Size(75, 23)
        Me.btnEditNotes.TabIndex = 1
        Me.btnEditNotes.Text = "Edit Notes"
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "Notes", True))
        Me.txtNotes.Location = New System.Drawing.Point(12, 14)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(570, 121)
        Me.txtNotes.TabIndex = 0
        Me.txtNotes.UseOptimizedRendering = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(527, 354)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 37)
        ToolTipTitleItem1.Text = "Cancel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Closes this Wizard without saving any changes"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCancel.SuperTip = SuperToolTip1
        Me.btnCancel.TabIndex = 55
        Me.btnCancel.Text = "Close"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "NavigateBack32.png")
        Me.LargeImages.Images.SetKeyName(1, "NavigateForward32.png")
        Me.LargeImages.Images.SetKeyName(2, "CloseHeaderAndFooter_32x32h.png")
        Me.LargeImages.Images.SetKeyName(3, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(4, "Compensation_32h.png")
        Me.LargeImages.Images.SetKeyName(5, "printer2_32h.png")
        '
        'btnAccept
        '
        Me.btnAccept.Appearance.Options.UseTextOptions = True
        Me.btnAccept.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnAccept.ImageIndex = 5
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(278, 354)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(102, 37)
        ToolTipTitleItem2.Text = "Save and Close"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save changes to the database and closes this Wizard."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAccept.SuperTip = SuperToolTip2
        Me.btnAccept.TabIndex = 54
        Me.btnAccept.Text = "Print Claim"
        '
        'btnNext
        '
        Me.btnNext.ImageIndex = 1
        Me.btnNext.ImageList = Me.LargeImages
        Me.btnNext.Location = New System.Drawing.Point(119, 354)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(84, 37)
        ToolTipTitleItem3.Text = "Move Next"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selects the next tab."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnNext.SuperTip = SuperToolTip3
        Me.btnNext.TabIndex = 53
        Me.btnNext.Text = "Next"
        '
        'btnPrevious
        '
        Me.btnPrevious.Enabled = False
        Me.btnPrevious.ImageIndex = 0
        Me.btnPrevious.ImageList = Me.LargeImages
        Me.btnPrevious.Location = New System.Drawing.Point(25, 354)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(88, 37)
        ToolTipTitleItem4.Text = "Move Previous"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Selects the previous tab."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnPrevious.SuperTip = SuperToolTip4
        Me.btnPrevious.TabIndex = 52
        Me.btnPrevious.Text = "Previous"
        '
        'lblReportName
        '
        Me.lblReportName.AutoSize = True
        Me.lblReportName.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReportName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReportName.ImageIndex = 4
        Me.lblReportName.ImageList = Me.LargeImages
        Me.lblReportName.Location = New System.Drawing.Point(12, 9)
        Me.lblReportName.Name = "lblReportName"
        Me.lblReportName.Size = New System.Drawing.Size(326, 29)
        Me.lblReportName.TabIndex = 51
        Me.lblReportName.Text = "     Workers Compensation"
        '
        'taCompensation
        '
        Me.taCompensation.ClearBeforeFill = True
        '
        'taCompCosts
        '
        Me.taCompCosts.ClearBeforeFill = True
        '
        'frmClaimEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(639, 402)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.lblReportName)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.groupIncident)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClaimEdit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Claim Editor"
        CType(Me.groupIncident, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupIncident.ResumeLayout(False)
        Me.groupIncident.PerformLayout()
        CType(Me.dateIncident.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIncident.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCompensation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInjuries.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabPayments.ResumeLayout(False)
        CType(Me.txtClaimAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCompCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSummary.ResumeLayout(False)
        Me.tabSummary.PerformLayout()
        CType(Me.txtInsCarrier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckClaimClosed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateClosed.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateClosed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOpened.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOpened.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClaimNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMedical.ResumeLayout(False)
        Me.tabMedical.PerformLayout()
        CType(Me.txtLastCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLastExamine.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLastExamine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhysician.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNotes.ResumeLayout(False)
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents groupIncident As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtIncReference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtInjuries As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmployeeName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabPayments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dataClaims As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents gridPayments As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabSummary As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrevious As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblReportName As System.Windows.Forms.Label
    Friend WithEvents txtClaimAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnUpdateTotal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditNotes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ckClaimClosed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dateClosed As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateOpened As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtClaimNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNumber As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bsCompensation As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    Friend WithEvents taCompensation As BellaVel.ObmeRelDataSetTableAdapters.CompensationTableAdapter
    Friend WithEvents bsCompCosts As System.Windows.Forms.BindingSource
    Friend WithEvents taCompCosts As BellaVel.ObmeRelDataSetTableAdapters.CompCostsTableAdapter
    Friend WithEvents colCostID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClaimID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMemo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dateIncident As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtInsCarrier As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lblInsCarrier As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabMedical As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnEditCondition As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLastCondition As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateLastExamine As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPhysician As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
End Class
