Option Strict Off
Option Explicit On

Partial Public Class ZalroZaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PurchaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of PurchaseRow)
        
        Private columnUniqueID As Global.System.Data.DataColumn
        
        Private columnPONum As Global.System.Data.DataColumn
        
        Private columnPODate As Global.System.Data.DataColumn
        
        Private columnDocType As Global.System.Data.DataColumn
        
        Private columnSupplier As Global.System.Data.DataColumn
        
        Private columnPriority As Global.System.Data.DataColumn
        
        Private columnDateRequired As Global.System.Data.DataColumn
        
        Private columnDatePromised As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnCostFreight As Global.System.Data.DataColumn
        
        Private columnDateOrdered As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnRequesterID As Global.System.Data.DataColumn
        
        Private columnApproved As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnCostTaxes As Global.System.Data.DataColumn
        
        Private columnCostOther As Global.System.Data.DataColumn
        
        Private columnIsBlanket As Global.System.Data.DataColumn
        
        Private columnTaxable As Global.System.Data.DataColumn
        
        Private columnVendorID As Global.System.Data.DataColumn
        
        Private columnBuyer As Global.System.Data.DataColumn
        
        Private columnApproval1 As Global.System.Data.DataColumn
        
        Private columnApproval2 As Global.System.Data.DataColumn
        
        Private columnApproval3 As Global.System.Data.DataColumn
        
        Private columnCostTotal As Global.System.Data.DataColumn
        
        Private columnTemp As Global.System.Data.DataColumn
        
        Private columnShipTo As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnContact As Global.System.Data.DataColumn
        
        Private columnClientCnt As Global.System.Data.DataColumn
        
        Private columnTaskUID As Global.System.Data.DataColumn
        
        Private columnUseEmail As Global.System.Data.DataColumn
        
        Private columnSentEmail As Global.System.Data.DataColumn
        
        Private columnMailTo As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnClassification As Global.System.Data.DataColumn
        
        Private columnPOPrinted As Global.System.Data.DataColumn
        
        Private columnReqPrinted As Global.System.Data.DataColumn
        
        Private columnBlanketCnt As Global.System.Data.DataColumn
        
        Private columnLastChange As Global.System.Data.DataColumn
        
        Private columnPromised As Global.System.Data.DataColumn
        
        Private columnConfirmation As Global.System.Data.DataColumn
        
        Private columnInvoiceNo As Global.System.Data.DataColumn
        
        Private columnDateCompleted As Global.System.Data.DataColumn
        
        Private columnUser1 As Global.System.Data.DataColumn
        
        Private columnUser2 As Global.System.Data.DataColumn
        
        Private columnUser3 As Global.System.Data.DataColumn
        
        Private columnUser4 As Global.System.Data.DataColumn
        
        Private columnEmployCnt As Global.System.Data.DataColumn
        
        Private columnReqNotes As Global.System.Data.DataColumn
        
        Private columnDocNotes As Global.System.Data.DataColumn
        
        Private columnUser5 As Global.System.Data.DataColumn
        
        Private columnUser6 As Global.System.Data.DataColumn
        
        Private columnUser7 As Global.System.Data.DataColumn
        
        Private columnUser8 As Global.System.Data.DataColumn
        
        Private columnVendorReference As Global.System.Data.DataColumn
        
        Private columnTerms As Global.System.Data.DataColumn
        
        Private columnFOB As Global.System.Data.DataColumn
        
        Private columnDatePaid As Global.System.Data.DataColumn
        
        Private columnPaymentMethod As Global.System.Data.DataColumn
        
        Private columnRecorded As Global.System.Data.DataColumn
        
        Private columnAssetID As Global.System.Data.DataColumn
        
        Private columnAssetName As Global.System.Data.DataColumn
        
        Private columnTaskRef As Global.System.Data.DataColumn
        
        Private columnCarrier As Global.System.Data.DataColumn
        
        Private columnCostCenter As Global.System.Data.DataColumn
        
        Private columnUsedOn As Global.System.Data.DataColumn
        
        Private columnProject As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MailToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPrinted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReqPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqPrinted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BlanketCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlanketCnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastChange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PromisedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromised
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConfirmationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfirmation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateCompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCompleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmployCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployCnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReqNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property User8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VendorReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatePaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaymentMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecordedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecorded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AssetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AssetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaskRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CarrierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarrier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostCenterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostCenter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProject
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PurchaseRow
            Get
                Return CType(Me.Rows(index),PurchaseRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PurchaseRowChanging As PurchaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PurchaseRowChanged As PurchaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PurchaseRowDeleting As PurchaseRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PurchaseRowDeleted As PurchaseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPurchaseRow(ByVal row As PurchaseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPurchaseRow( _
                    ByVal PONum As String,  _
                    ByVal PODate As Date,  _
                    ByVal DocType As Short,  _
                    ByVal Supplier As String,  _
                    ByVal Priority As Short,  _
                    ByVal DateRequired As Date,  _
                    ByVal DatePromised As Date,  _
                    ByVal Status As Short,  _
                    ByVal CostFreight As Decimal,  _
                    ByVal DateOrdered As Date,  _
                    ByVal Category As Integer,  _
                    ByVal RequesterID As Integer,  _
                    ByVal Approved As Boolean,  _
                    ByVal Notes As String,  _
                    ByVal CostTaxes As Decimal,  _
                    ByVal CostOther As Decimal,  _
                    ByVal IsBlanket As Boolean,  _
                    ByVal Taxable As Boolean,  _
                    ByVal VendorID As Integer,  _
                    ByVal Buyer As Integer,  _
                    ByVal Approval1 As Integer,  _
                    ByVal Approval2 As Integer,  _
                    ByVal Approval3 As Integer,  _
                    ByVal CostTotal As Decimal,  _
                    ByVal Temp As String,  _
                    ByVal ShipTo As String,  _
                    ByVal Comments As String,  _
                    ByVal Contact As String,  _
                    ByVal ClientCnt As Integer,  _
                    ByVal TaskUID As Integer,  _
                    ByVal UseEmail As Boolean,  _
                    ByVal SentEmail As Boolean,  _
                    ByVal MailTo As String,  _
                    ByVal Department As String,  _
                    ByVal Classification As String,  _
                    ByVal POPrinted As Boolean,  _
                    ByVal ReqPrinted As Boolean,  _
                    ByVal BlanketCnt As Integer,  _
                    ByVal LastChange As Date,  _
                    ByVal Promised As Date,  _
                    ByVal Confirmation As String,  _
                    ByVal InvoiceNo As String,  _
                    ByVal DateCompleted As Date,  _
                    ByVal User1 As String,  _
                    ByVal User2 As String,  _
                    ByVal User3 As String,  _
                    ByVal User4 As String,  _
                    ByVal EmployCnt As Integer,  _
                    ByVal ReqNotes As String,  _
                    ByVal DocNotes As String,  _
                    ByVal User5 As String,  _
                    ByVal User6 As String,  _
                    ByVal User7 As String,  _
                    ByVal User8 As String,  _
                    ByVal VendorReference As String,  _
                    ByVal Terms As String,  _
                    ByVal FOB As String,  _
                    ByVal DatePaid As Date,  _
                    ByVal PaymentMethod As String,  _
                    ByVal Recorded As Boolean,  _
                    ByVal AssetID As Integer,  _
                    ByVal AssetName As String,  _
                    ByVal TaskRef As String,  _
                    ByVal Carrier As String,  _
                    ByVal CostCenter As String,  _
                    ByVal UsedOn As String,  _
                    ByVal Project As String) As PurchaseRow
            Dim rowPurchaseRow As PurchaseRow = CType(Me.NewRow,PurchaseRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PONum, PODate, DocType, Supplier, Priority, DateRequired, DatePromised, Status, CostFreight, DateOrdered, Category, RequesterID, Approved, Notes, CostTaxes, CostOther, IsBlanket, Taxable, VendorID, Buyer, Approval1, Approval2, Approval3, CostTotal, Temp, ShipTo, Comments, Contact, ClientCnt, TaskUID, UseEmail, SentEmail, MailTo, Department, Classification, POPrinted, ReqPrinted, BlanketCnt, LastChange, Promised, Confirmation, InvoiceNo, DateCompleted, User1, User2, User3, User4, EmployCnt, ReqNotes, DocNotes, User5, User6, User7, User8, VendorReference, Terms, FOB, DatePaid, PaymentMethod, Recorded, AssetID, AssetName, TaskRef, Carrier, CostCenter, UsedOn, Project}
            rowPurchaseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPurchaseRow)
            Return rowPurchaseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByUniqueID(ByVal UniqueID As Integer) As PurchaseRow
            Return CType(Me.Rows.Find(New Object() {UniqueID}),PurchaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PurchaseDataTable = CType(MyBase.Clone,PurchaseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PurchaseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnPONum = MyBase.Columns("PONum")
            Me.columnPODate = MyBase.Columns("PODate")
            Me.columnDocType = MyBase.Columns("DocType")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me.columnPriority = MyBase.Columns("Priority")
            Me.columnDateRequired = MyBase.Columns("DateRequired")
            Me.columnDatePromised = MyBase.Columns("DatePromised")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnCostFreight = MyBase.Columns("CostFreight")
            Me.columnDateOrdered = MyBase.Columns("DateOrdered")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnRequesterID = MyBase.Columns("RequesterID")
            Me.columnApproved = MyBase.Columns("Approved")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCostTaxes = MyBase.Columns("CostTaxes")
            Me.columnCostOther = MyBase.Columns("CostOther")
            Me.columnIsBlanket = MyBase.Columns("IsBlanket")
            Me.columnTaxable = MyBase.Columns("Taxable")
            Me.columnVendorID = MyBase.Columns("VendorID")
            Me.columnBuyer = MyBase.Columns("Buyer")
            Me.columnApproval1 = MyBase.Columns("Approval1")
            Me.columnApproval2 = MyBase.Columns("Approval2")
            Me.columnApproval3 = MyBase.Columns("Approval3")
            Me.columnCostTotal = MyBase.Columns("CostTotal")
            Me.columnTemp = MyBase.Columns("Temp")
            Me.columnShipTo = MyBase.Columns("ShipTo")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnContact = MyBase.Columns("Contact")
            Me.columnClientCnt = MyBase.Columns("ClientCnt")
            Me.columnTaskUID = MyBase.Columns("TaskUID")
            Me.columnUseEmail = MyBase.Columns("UseEmail")
            Me.columnSentEmail = MyBase.Columns("SentEmail")
            Me.columnMailTo = MyBase.Columns("MailTo")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnClassification = MyBase.Columns("Classification")
            Me.columnPOPrinted = MyBase.Columns("POPrinted")
            Me.columnReqPrinted = MyBase.Columns("ReqPrinted")
            Me.columnBlanketCnt = MyBase.Columns("BlanketCnt")
            Me.columnLastChange = MyBase.Columns("LastChange")
            Me.columnPromised = MyBase.Columns("Promised")
            Me.columnConfirmation = MyBase.Columns("Confirmation")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnDateCompleted = MyBase.Columns("DateCompleted")
            Me.columnUser1 = MyBase.Columns("User1")
            Me.columnUser2 = MyBase.Columns("User2")
            Me.columnUser3 = MyBase.Columns("User3")
            Me.columnUser4 = MyBase.Columns("User4")
            Me.columnEmployCnt = MyBase.Columns("EmployCnt")
            Me.columnReqNotes = MyBase.Columns("ReqNotes")
            Me.columnDocNotes = MyBase.Columns("DocNotes")
            Me.columnUser5 = MyBase.Columns("User5")
            Me.columnUser6 = MyBase.Columns("User6")
            Me.columnUser7 = MyBase.Columns("User7")
            Me.columnUser8 = MyBase.Columns("User8")
            Me.columnVendorReference = MyBase.Columns("VendorReference")
            Me.columnTerms = MyBase.Columns("Terms")
            Me.columnFOB = MyBase.Columns("FOB")
            Me.columnDatePaid = MyBase.Columns("DatePaid")
            Me.columnPaymentMethod = MyBase.Columns("PaymentMethod")
            Me.columnRecorded = MyBase.Columns("Recorded")
            Me.columnAssetID = MyBase.Columns("AssetID")
            Me.columnAssetName = MyBase.Columns("AssetName")
            Me.columnTaskRef = MyBase.Columns("TaskRef")
            Me.columnCarrier = MyBase.Columns("Carrier")
            Me.columnCostCenter = MyBase.Columns("CostCenter")
            Me.columnUsedOn = MyBase.Columns("UsedOn")
            Me.columnProject = MyBase.Columns("Project")
        End Sub
        
    End Class
    
End Class
