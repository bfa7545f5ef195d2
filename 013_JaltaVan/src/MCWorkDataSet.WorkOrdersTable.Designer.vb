Option Strict Off
Option Explicit On

Partial Public Class MCWorkDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class WorkOrdersDataTable
        Inherits Global.System.Data.TypedTableBase(Of WorkOrdersRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompletionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompletedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InspectedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInspectedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AuditGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuditGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeterValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeterValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualDownTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualDownTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NextMeterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextMeter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DelaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostLaborColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostLabor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostContractorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostContractor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostPartsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostParts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostTaxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostTaxes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManagerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManagerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeterWarningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeterWarning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChildIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorUsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorAutoMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorAutoMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercentDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentDone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailManager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecurranceInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecurranceInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NewNoticeSentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewNoticeSent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DoneSentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoneSent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WorkOrdersRow
            Get
                Return CType(Me.Rows(index),WorkOrdersRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WorkOrdersRowChanging As WorkOrdersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WorkOrdersRowChanged As WorkOrdersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WorkOrdersRowDeleting As WorkOrdersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event WorkOrdersRowDeleted As WorkOrdersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddWorkOrdersRow(ByVal row As WorkOrdersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddWorkOrdersRow( _
                    ByVal oldID As Integer,  _
                    ByVal WOType As Integer,  _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal Subject As String,  _
                    ByVal Location As String,  _
                    ByVal Description As String,  _
                    ByVal Status As Integer,  _
                    ByVal Label As Integer,  _
                    ByVal ResourceID As Integer,  _
                    ByVal ReminderInfo As String,  _
                    ByVal CustomField1 As String,  _
                    ByVal TaskID As String,  _
                    ByVal Priority As Short,  _
                    ByVal EstDownTime As Double,  _
                    ByVal DateCreated As Date,  _
                    ByVal StartTime As String,  _
                    ByVal EndTime As String,  _
                    ByVal RecurXX As Integer,  _
                    ByVal GenerateWhenDone As Boolean,  _
                    ByVal Generated As Boolean,  _
                    ByVal AssetID As Integer,  _
                    ByVal AssetType As Short,  _
                    ByVal AssetName As String,  _
                    ByVal Assign1 As Integer,  _
                    ByVal Assign2 As Integer,  _
                    ByVal Assign3 As Integer,  _
                    ByVal Requester As String,  _
                    ByVal RequesterEmail As String,  _
                    ByVal RequesterPhone As String,  _
                    ByVal Classification As String,  _
                    ByVal RepairCode As Integer,  _
                    ByVal Account As String,  _
                    ByVal Project As String,  _
                    ByVal RequesterSendMail As Boolean,  _
                    ByVal AutoEmailAllow As Boolean,  _
                    ByVal AutoEmailSent As Boolean,  _
                    ByVal PMMember As Boolean,  _
                    ByVal PMGroupID As Integer,  _
                    ByVal UserCap1 As String,  _
                    ByVal UserCap2 As String,  _
                    ByVal UserVal1 As String,  _
                    ByVal UserVal2 As String,  _
                    ByVal SafetyID As Integer,  _
                    ByVal Comments1 As String,  _
                    ByVal CompletionDate As Date,  _
                    ByVal CompletedBy As String,  _
                    ByVal InspectedBy As String,  _
                    ByVal AuditGroupID As Integer,  _
                    ByVal MeterValue As Double,  _
                    ByVal ActualDownTime As Double,  _
                    ByVal NextMeter As Double,  _
                    ByVal Delays As String,  _
                    ByVal History As Boolean,  _
                    ByVal CostLabor As Double,  _
                    ByVal CostContractor As Double,  _
                    ByVal CostParts As Double,  _
                    ByVal CostTaxes As Double,  _
                    ByVal CostOther As Double,  _
                    ByVal CostTotal As Double,  _
                    ByVal ManagerID As Integer,  _
                    ByVal MeterWarning As Integer,  _
                    ByVal ParentID As Integer,  _
                    ByVal ChildID As Integer,  _
                    ByVal VendorUID As Integer,  _
                    ByVal VendorUsed As Boolean,  _
                    ByVal VendorAutoMail As Boolean,  _
                    ByVal PercentDone As Double,  _
                    ByVal EmailList As String,  _
                    ByVal EmailManager As Boolean,  _
                    ByVal Barcode() As Byte,  _
                    ByVal RecurranceInfo As String,  _
                    ByVal NewNoticeSent As Boolean,  _
                    ByVal DoneSent As Boolean) As WorkOrdersRow
            Dim rowWorkOrdersRow As WorkOrdersRow = CType(Me.NewRow,WorkOrdersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, oldID, WOType, StartDate, EndDate, Subject, Location, Description, Status, Label, ResourceID, ReminderInfo, CustomField1, TaskID, Priority, EstDownTime, DateCreated, StartTime, EndTime, RecurXX, GenerateWhenDone, Generated, AssetID, AssetType, AssetName, Assign1, Assign2, Assign3, Requester, RequesterEmail, RequesterPhone, Classification, RepairCode, Account, Project, RequesterSendMail, AutoEmailAllow, AutoEmailSent, PMMember, PMGroupID, UserCap1, UserCap2, UserVal1, UserVal2, SafetyID, Comments1, CompletionDate, CompletedBy, InspectedBy, AuditGroupID, MeterValue, ActualDownTime, NextMeter, Delays, History, CostLabor, CostContractor, CostParts, CostTaxes, CostOther, CostTotal, ManagerID, MeterWarning, ParentID, ChildID, VendorUID, VendorUsed, VendorAutoMail, PercentDone, EmailList, EmailManager, Barcode, RecurranceInfo, NewNoticeSent, DoneSent}
            rowWorkOrdersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWorkOrdersRow)
            Return rowWorkOrdersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByUniqueID(ByVal UniqueID As Integer) As WorkOrdersRow
            Return CType(Me.Rows.Find(New Object() {UniqueID}),WorkOrdersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WorkOrdersDataTable = CType(MyBase.Clone,WorkOrdersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WorkOrdersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnoldID = MyBase.Columns("oldID")
            Me.columnWOType = MyBase.Columns("WOType")
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnSubject = MyBase.Columns("Subject")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnLabel = MyBase.Columns("Label")
            Me.columnResourceID = MyBase.Columns("ResourceID")
            Me.columnReminderInfo = MyBase.Columns("ReminderInfo")
            Me.columnCustomField1 = MyBase.Columns("CustomField1")
            Me.columnTaskID = MyBase.Columns("TaskID")
            Me.columnPriority = MyBase.Columns("Priority")
            Me.columnEstDownTime = MyBase.Columns("EstDownTime")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnEndTime = MyBase.Columns("EndTime")
            Me.columnRecurXX = MyBase.Columns("RecurXX")
            Me.columnGenerateWhenDone = MyBase.Columns("GenerateWhenDone")
            Me.columnGenerated = MyBase.Columns("Generated")
            Me.columnAssetID = MyBase.Columns("AssetID")
            Me.columnAssetType = MyBase.Columns("AssetType")
            Me.columnAssetName = MyBase.Columns("AssetName")
            Me.columnAssign1 = MyBase.Columns("Assign1")
            Me.columnAssign2 = MyBase.Columns("Assign2")
            Me.columnAssign3 = MyBase.Columns("Assign3")
            Me.columnRequester = MyBase.Columns("Requester")
            Me.columnRequesterEmail = MyBase.Columns("RequesterEmail")
            Me.columnRequesterPhone = MyBase.Columns("RequesterPhone")
            Me.columnClassification = MyBase.Columns("Classification")
            Me.columnRepairCode = MyBase.Columns("RepairCode")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnRequesterSendMail = MyBase.Columns("RequesterSendMail")
            Me.columnAutoEmailAllow = MyBase.Columns("AutoEmailAllow")
            Me.columnAutoEmailSent = MyBase.Columns("AutoEmailSent")
            Me.columnPMMember = MyBase.Columns("PMMember")
            Me.columnPMGroupID = MyBase.Columns("PMGroupID")
            Me.columnUserCap1 = MyBase.Columns("UserCap1")
            Me.columnUserCap2 = MyBase.Columns("UserCap2")
            Me.columnUserVal1 = MyBase.Columns("UserVal1")
            Me.columnUserVal2 = MyBase.Columns("UserVal2")
            Me.columnSafetyID = MyBase.Columns("SafetyID")
            Me.columnComments1 = MyBase.Columns("Comments1")
            Me.columnCompletionDate = MyBase.Columns("CompletionDate")
            Me.columnCompletedBy = MyBase.Columns("CompletedBy")
            Me.columnInspectedBy = MyBase.Columns("InspectedBy")
            Me.columnAuditGroupID = MyBase.Columns("AuditGroupID")
            Me.columnMeterValue = MyBase.Columns("MeterValue")
            Me.columnActualDownTime = MyBase.Columns("ActualDownTime")
            Me.columnNextMeter = MyBase.Columns("NextMeter")
            Me.columnDelays = MyBase.Columns("Delays")
            Me.columnHistory = MyBase.Columns("History")
            Me.columnCostLabor = MyBase.Columns("CostLabor")
            Me.columnCostContractor = MyBase.Columns("CostContractor")
            Me.columnCostParts = MyBase.Columns("CostParts")
            Me.columnCostTaxes = MyBase.Columns("CostTaxes")
            Me.columnCostOther = MyBase.Columns("CostOther")
            Me.columnCostTotal = MyBase.Columns("CostTotal")
            Me.columnManagerID = MyBase.Columns("ManagerID")
            Me.columnMeterWarning = MyBase.Columns("MeterWarning")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnChildID = MyBase.Columns("ChildID")
            Me.columnVendorUID = MyBase.Columns("VendorUID")
            Me.columnVendorUsed = MyBase.Columns("VendorUsed")
            Me.columnVendorAutoMail = MyBase.Columns("VendorAutoMail")
            Me.columnPercentDone = MyBase.Columns("PercentDone")
            Me.columnEmailList = MyBase.Columns("EmailList")
            Me.columnEmailManager = MyBase.Columns("EmailManager")
            Me.columnBarcode = MyBase.Columns("Barcode")
            Me.columnRecurranceInfo = MyBase.Columns("RecurranceInfo")
            Me.columnNewNoticeSent = MyBase.Columns("NewNoticeSent")
            Me.columnDoneSent = MyBase.Columns("DoneSent")
        End Sub
        
    End Class
    
End Class
