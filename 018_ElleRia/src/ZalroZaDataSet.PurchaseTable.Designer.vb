Partial Public Class ZalroZaDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class PurchaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of PurchaseRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintConditions
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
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
                    ByVal Project As String,  _
                    ByVal POPntNotes As Boolean,  _
                    ByVal ReqPntNotes As Boolean,  _
                    ByVal PrintConditions As Boolean) As PurchaseRow
            Dim rowPurchaseRow As PurchaseRow = CType(Me.NewRow,PurchaseRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PONum, PODate, DocType, Supplier, Priority, DateRequired, DatePromised, Status, CostFreight, DateOrdered, Category, RequesterID, Approved, Notes, CostTaxes, CostOther, IsBlanket, Taxable, VendorID, Buyer, Approval1, Approval2, Approval3, CostTotal, Temp, ShipTo, Comments, Contact, ClientCnt, TaskUID, UseEmail, SentEmail, MailTo, Department, Classification, POPrinted, ReqPrinted, BlanketCnt, LastChange, Promised, Confirmation, InvoiceNo, DateCompleted, User1, User2, User3, User4, EmployCnt, ReqNotes, DocNotes, User5, User6, User7, User8, VendorReference, Terms, FOB, DatePaid, PaymentMethod, Recorded, AssetID, AssetName, TaskRef, Carrier, CostCenter, UsedOn, Project, POPntNotes, ReqPntNotes, PrintConditions}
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
            Me.columnPOPntNotes = MyBase.Columns("POPntNotes")
            Me.columnReqPntNotes = MyBase.Columns("ReqPntNotes")
            Me.columnPrintConditions = MyBase.Columns("PrintConditions")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.columnPONum = New Global.System.Data.DataColumn("PONum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONum)
            Me.columnPODate = New Global.System.Data.DataColumn("PODate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPODate)
            Me.columnDocType = New Global.System.Data.DataColumn("DocType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocType)
            Me.columnSupplier = New Global.System.Data.DataColumn("Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplier)
            Me.columnPriority = New Global.System.Data.DataColumn("Priority", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriority)
            Me.columnDateRequired = New Global.System.Data.DataColumn("DateRequired", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateRequired)
            Me.columnDatePromised = New Global.System.Data.DataColumn("DatePromised", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatePromised)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnCostFreight = New Global.System.Data.DataColumn("CostFreight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFreight)
            Me.columnDateOrdered = New Global.System.Data.DataColumn("DateOrdered", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOrdered)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnRequesterID = New Global.System.Data.DataColumn("RequesterID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequesterID)
            Me.columnApproved = New Global.System.Data.DataColumn("Approved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproved)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnCostTaxes = New Global.System.Data.DataColumn("CostTaxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostTaxes)
            Me.columnCostOther = New Global.System.Data.DataColumn("CostOther", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostOther)
            Me.columnIsBlanket = New Global.System.Data.DataColumn("IsBlanket", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBlanket)
            Me.columnTaxable = New Global.System.Data.DataColumn("Taxable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxable)
            Me.columnVendorID = New Global.System.Data.DataColumn("VendorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorID)
            Me.columnBuyer = New Global.System.Data.DataColumn("Buyer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyer)
            Me.columnApproval1 = New Global.System.Data.DataColumn("Approval1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproval1)
            Me.columnApproval2 = New Global.System.Data.DataColumn("Approval2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproval2)
            Me.columnApproval3 = New Global.System.Data.DataColumn("Approval3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApproval3)
            Me.columnCostTotal = New Global.System.Data.DataColumn("CostTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostTotal)
            Me.columnTemp = New Global.System.Data.DataColumn("Temp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp)
            Me.columnShipTo = New Global.System.Data.DataColumn("ShipTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipTo)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnContact = New Global.System.Data.DataColumn("Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact)
            Me.columnClientCnt = New Global.System.Data.DataColumn("ClientCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCnt)
            Me.columnTaskUID = New Global.System.Data.DataColumn("TaskUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskUID)
            Me.columnUseEmail = New Global.System.Data.DataColumn("UseEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseEmail)
            Me.columnSentEmail = New Global.System.Data.DataColumn("SentEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSentEmail)
            Me.columnMailTo = New Global.System.Data.DataColumn("MailTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailTo)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnClassification = New Global.System.Data.DataColumn("Classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassification)
            Me.columnPOPrinted = New Global.System.Data.DataColumn("POPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPrinted)
            Me.columnReqPrinted = New Global.System.Data.DataColumn("ReqPrinted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqPrinted)
            Me.columnBlanketCnt = New Global.System.Data.DataColumn("BlanketCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlanketCnt)
            Me.columnLastChange = New Global.System.Data.DataColumn("LastChange", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastChange)
            Me.columnPromised = New Global.System.Data.DataColumn("Promised", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromised)
            Me.columnConfirmation = New Global.System.Data.DataColumn("Confirmation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConfirmation)
            Me.columnInvoiceNo = New Global.System.Data.DataColumn("InvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNo)
            Me.columnDateCompleted = New Global.System.Data.DataColumn("DateCompleted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCompleted)
            Me.columnUser1 = New Global.System.Data.DataColumn("User1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser1)
            Me.columnUser2 = New Global.System.Data.DataColumn("User2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser2)
            Me.columnUser3 = New Global.System.Data.DataColumn("User3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser3)
            Me.columnUser4 = New Global.System.Data.DataColumn("User4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser4)
            Me.columnEmployCnt = New Global.System.Data.DataColumn("EmployCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployCnt)
            Me.columnReqNotes = New Global.System.Data.DataColumn("ReqNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqNotes)
            Me.columnDocNotes = New Global.System.Data.DataColumn("DocNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocNotes)
            Me.columnUser5 = New Global.System.Data.DataColumn("User5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser5)
            Me.columnUser6 = New Global.System.Data.DataColumn("User6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser6)
            Me.columnUser7 = New Global.System.Data.DataColumn("User7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser7)
            Me.columnUser8 = New Global.System.Data.DataColumn("User8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser8)
            Me.columnVendorReference = New Global.System.Data.DataColumn("VendorReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorReference)
            Me.columnTerms = New Global.System.Data.DataColumn("Terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerms)
            Me.columnFOB = New Global.System.Data.DataColumn("FOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOB)
            Me.columnDatePaid = New Global.System.Data.DataColumn("DatePaid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatePaid)
            Me.columnPaymentMethod = New Global.System.Data.DataColumn("PaymentMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentMethod)
            Me.columnRecorded = New Global.System.Data.DataColumn("Recorded", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecorded)
            Me.columnAssetID = New Global.System.Data.DataColumn("AssetID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetID)
            Me.columnAssetName = New Global.System.Data.DataColumn("AssetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetName)
            Me.columnTaskRef = New Global.System.Data.DataColumn("TaskRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskRef)
            Me.columnCarrier = New Global.System.Data.DataColumn("Carrier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrier)
            Me.columnCostCenter = New Global.System.Data.DataColumn("CostCenter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostCenter)
            Me.columnUsedOn = New Global.System.Data.DataColumn("UsedOn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsedOn)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnPOPntNotes = New Global.System.Data.DataColumn("POPntNotes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPntNotes)
            Me.columnReqPntNotes = New Global.System.Data.DataColumn("ReqPntNotes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqPntNotes)
            Me.columnPrintConditions = New Global.System.Data.DataColumn("PrintConditions", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintConditions)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
            Me.columnPONum.MaxLength = 20
            Me.columnDocType.DefaultValue = CType(0, Short)
            Me.columnSupplier.MaxLength = 30
            Me.columnPriority.DefaultValue = CType(2, Short)
            Me.columnStatus.DefaultValue = CType(0, Short)
            Me.columnNotes.MaxLength = 536870910
            Me.columnTemp.MaxLength = 30
            Me.columnShipTo.MaxLength = 536870910
            Me.columnComments.MaxLength = 536870910
            Me.columnContact.MaxLength = 30
            Me.columnMailTo.MaxLength = 536870910
            Me.columnDepartment.MaxLength = 30
            Me.columnClassification.MaxLength = 30
            Me.columnConfirmation.MaxLength = 30
            Me.columnInvoiceNo.MaxLength = 15
            Me.columnUser1.MaxLength = 536870910
            Me.columnUser2.MaxLength = 536870910
            Me.columnUser3.MaxLength = 536870910
            Me.columnUser4.MaxLength = 536870910
            Me.columnReqNotes.MaxLength = 536870910
            Me.columnDocNotes.MaxLength = 536870910
            Me.columnUser5.MaxLength = 30
            Me.columnUser6.MaxLength = 30
            Me.columnUser7.MaxLength = 30
            Me.columnUser8.MaxLength = 30
            Me.columnVendorReference.MaxLength = 30
            Me.columnTerms.MaxLength = 30
            Me.columnFOB.MaxLength = 30
            Me.columnPaymentMethod.MaxLength = 30
            Me.columnAssetName.MaxLength = 60
            Me.columnTaskRef.MaxLength = 20
            Me.columnCarrier.MaxLength = 30
            Me.columnCostCenter.MaxLength = 30
            Me.columnUsedOn.MaxLength = 30
            Me.columnProject.MaxLength = 30
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPurchaseRow() As PurchaseRow
            Return CType(Me.NewRow,PurchaseRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PurchaseRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PurchaseRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PurchaseRowChanged(Me, New PurchaseRowChangeEvent(CType(e.Row,PurchaseRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PurchaseRowChanging(Me, New PurchaseRowChangeEvent(CType(e.Row,PurchaseRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PurchaseRowDeleted(Me, New PurchaseRowChangeEvent(CType(e.Row,PurchaseRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PurchaseRowDeleting(Me, New PurchaseRowChangeEvent(CType(e.Row,PurchaseRow), e.Action))
        End Sub

    End Class

End Class
