Option Strict Off
Option Explicit On

' The pieces of the Tools program's typed DataSet that the other MCMainDataSet files call but
' hold nowhere: the DataSet body with its six tables, the Tools table, the rest of the Employees,
' Checkout and ToolInspect tables, the ToolInspect row and the row-change events. Columns follow
' the forms and the MCMain schema; Fill adds any further column of the database.
Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet

    Private tableTools As ToolsDataTable
    Private tableCheckout As CheckoutDataTable
    Private tableToolInspect As ToolInspectDataTable
    Private tableSpecial As SpecialDataTable
    Private tableEmployees As EmployeesDataTable
    Private tableQuickAssign As QuickAssignDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Public ReadOnly Property Tools() As ToolsDataTable
        Get
            Return Me.tableTools
        End Get
    End Property

    Public ReadOnly Property Checkout() As CheckoutDataTable
        Get
            Return Me.tableCheckout
        End Get
    End Property

    Public ReadOnly Property ToolInspect() As ToolInspectDataTable
        Get
            Return Me.tableToolInspect
        End Get
    End Property

    Public ReadOnly Property Special() As SpecialDataTable
        Get
            Return Me.tableSpecial
        End Get
    End Property

    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property

    Public ReadOnly Property QuickAssign() As QuickAssignDataTable
        Get
            Return Me.tableQuickAssign
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MCMainDataSet = CType(MyBase.Clone(), MCMainDataSet)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableTools = CType(MyBase.Tables("Tools"), ToolsDataTable)
        Me.tableCheckout = CType(MyBase.Tables("Checkout"), CheckoutDataTable)
        Me.tableToolInspect = CType(MyBase.Tables("ToolInspect"), ToolInspectDataTable)
        Me.tableSpecial = CType(MyBase.Tables("Special"), SpecialDataTable)
        Me.tableEmployees = CType(MyBase.Tables("Employees"), EmployeesDataTable)
        Me.tableQuickAssign = CType(MyBase.Tables("QuickAssign"), QuickAssignDataTable)
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "MCMainDataSet"
        Me.EnforceConstraints = True
        Me.tableTools = New ToolsDataTable()
        MyBase.Tables.Add(Me.tableTools)
        Me.tableCheckout = New CheckoutDataTable()
        MyBase.Tables.Add(Me.tableCheckout)
        Me.tableToolInspect = New ToolInspectDataTable()
        MyBase.Tables.Add(Me.tableToolInspect)
        Me.tableSpecial = New SpecialDataTable()
        MyBase.Tables.Add(Me.tableSpecial)
        Me.tableEmployees = New EmployeesDataTable()
        MyBase.Tables.Add(Me.tableEmployees)
        Me.tableQuickAssign = New QuickAssignDataTable()
        MyBase.Tables.Add(Me.tableQuickAssign)
    End Sub

    Public Class ToolsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Tools"
            Me.BeginInit()
            Me.Columns.Add("ToolID", GetType(Integer))
            Me.Columns.Add("IsAvailable", GetType(Boolean))
            Me.Columns.Add("Description", GetType(String))
            Me.Columns.Add("DueDate", GetType(Date))
            Me.Columns.Add("Reference", GetType(String))
            Me.Columns.Add("NextInspect", GetType(Date))
            Me.Columns.Add("Asset", GetType(String))
            Me.Columns.Add("Barcode", GetType(Byte()))
            Me.Columns.Add("BarcodeText", GetType(String))
            Me.Columns.Add("Building", GetType(String))
            Me.Columns.Add("Classification", GetType(String))
            Me.Columns.Add("Cost", GetType(Decimal))
            Me.Columns.Add("DateIn", GetType(Date))
            Me.Columns.Add("DateOut", GetType(Date))
            Me.Columns.Add("EmployID", GetType(Integer))
            Me.Columns.Add("EmployName", GetType(String))
            Me.Columns.Add("EmployRef", GetType(String))
            Me.Columns.Add("LastInspect", GetType(String))
            Me.Columns.Add("Location", GetType(String))
            Me.Columns.Add("Manufacturer", GetType(String))
            Me.Columns.Add("Model", GetType(String))
            Me.Columns.Add("Notes", GetType(String))
            Me.Columns.Add("Picture", GetType(Byte()))
            Me.Columns.Add("Selected", GetType(Boolean))
            Me.Columns.Add("Serial", GetType(String))
            Me.Columns.Add("Storage", GetType(String))
            Me.Columns.Add("UserField1", GetType(String))
            Me.Columns.Add("UserField2", GetType(String))
            Me.Columns.Add("UserField3", GetType(String))
            Me.Columns.Add("UserField4", GetType(String))
            Me.Columns.Add("UserTitle1", GetType(String))
            Me.Columns.Add("UserTitle2", GetType(String))
            Me.Columns.Add("UserTitle3", GetType(String))
            Me.Columns.Add("UserTitle4", GetType(String))
            With Me.Columns("ToolID")
                .AutoIncrement = True
                .AutoIncrementSeed = -1
                .AutoIncrementStep = -1
                .AllowDBNull = False
                .Unique = True
            End With
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("ToolID")}
            Me.EndInit()
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ToolsDataTable()
        End Function
    End Class

    Partial Public Class CheckoutDataTable
        Inherits Global.System.Data.TypedTableBase(Of CheckoutRow)

        Private columnUniqueID As Global.System.Data.DataColumn
        Private columnToolID As Global.System.Data.DataColumn
        Private columnEmployName As Global.System.Data.DataColumn
        Private columnEmployID As Global.System.Data.DataColumn
        Private columnDateOut As Global.System.Data.DataColumn
        Private columnDateIn As Global.System.Data.DataColumn
        Private columnCondition As Global.System.Data.DataColumn
        Private columnComments As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "Checkout"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property

        Public ReadOnly Property ToolIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToolID
            End Get
        End Property

        Public ReadOnly Property EmployNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployName
            End Get
        End Property

        Public ReadOnly Property EmployIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployID
            End Get
        End Property

        Public ReadOnly Property DateOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOut
            End Get
        End Property

        Public ReadOnly Property DateInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateIn
            End Get
        End Property

        Public ReadOnly Property ConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondition
            End Get
        End Property

        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property

        Public Event CheckoutRowChanging As CheckoutRowChangeEventHandler
        Public Event CheckoutRowChanged As CheckoutRowChangeEventHandler
        Public Event CheckoutRowDeleting As CheckoutRowChangeEventHandler
        Public Event CheckoutRowDeleted As CheckoutRowChangeEventHandler

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CheckoutDataTable()
        End Function

        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.columnToolID = New Global.System.Data.DataColumn("ToolID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToolID)
            Me.columnEmployName = New Global.System.Data.DataColumn("EmployName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployName)
            Me.columnEmployID = New Global.System.Data.DataColumn("EmployID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployID)
            Me.columnDateOut = New Global.System.Data.DataColumn("DateOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOut)
            Me.columnDateIn = New Global.System.Data.DataColumn("DateIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateIn)
            Me.columnCondition = New Global.System.Data.DataColumn("Condition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondition)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CheckoutRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CheckoutRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CheckoutRowChanged(Me, New CheckoutRowChangeEvent(CType(e.Row, CheckoutRow), e.Action))
        End Sub
    End Class

    Partial Public Class ToolInspectDataTable
        Inherits Global.System.Data.TypedTableBase(Of ToolInspectRow)

        Private columnInspectID As Global.System.Data.DataColumn
        Private columnToolID As Global.System.Data.DataColumn
        Private columnrecDate As Global.System.Data.DataColumn
        Private columnInspector As Global.System.Data.DataColumn
        Private columnComments As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "ToolInspect"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Public ReadOnly Property InspectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInspectID
            End Get
        End Property

        Public ReadOnly Property ToolIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToolID
            End Get
        End Property

        Public ReadOnly Property recDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecDate
            End Get
        End Property

        Public ReadOnly Property InspectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInspector
            End Get
        End Property

        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property

        Public Event ToolInspectRowChanging As ToolInspectRowChangeEventHandler
        Public Event ToolInspectRowChanged As ToolInspectRowChangeEventHandler
        Public Event ToolInspectRowDeleting As ToolInspectRowChangeEventHandler
        Public Event ToolInspectRowDeleted As ToolInspectRowChangeEventHandler

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ToolInspectDataTable()
        End Function

        Private Sub InitClass()
            Me.columnInspectID = New Global.System.Data.DataColumn("InspectID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspectID)
            Me.columnToolID = New Global.System.Data.DataColumn("ToolID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToolID)
            Me.columnrecDate = New Global.System.Data.DataColumn("recDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecDate)
            Me.columnInspector = New Global.System.Data.DataColumn("Inspector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspector)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInspectID}, True))
            Me.columnInspectID.AutoIncrement = True
            Me.columnInspectID.AutoIncrementSeed = -1
            Me.columnInspectID.AutoIncrementStep = -1
            Me.columnInspectID.AllowDBNull = False
            Me.columnInspectID.Unique = True
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ToolInspectRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ToolInspectRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ToolInspectRowChanged(Me, New ToolInspectRowChangeEvent(CType(e.Row, ToolInspectRow), e.Action))
        End Sub
    End Class

    Partial Public Class EmployeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeesRow)

        Private columnEmployID As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnTitle As Global.System.Data.DataColumn
        Private columnHomePhone As Global.System.Data.DataColumn
        Private columnMobilePhone As Global.System.Data.DataColumn
        Private columnCellPhone As Global.System.Data.DataColumn
        Private columnAddress1 As Global.System.Data.DataColumn
        Private columnAddress2 As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnState As Global.System.Data.DataColumn
        Private columnZipCode As Global.System.Data.DataColumn
        Private columnEmgContact As Global.System.Data.DataColumn
        Private columnEmgPhone As Global.System.Data.DataColumn
        Private columnMType As Global.System.Data.DataColumn
        Private columnNotes As Global.System.Data.DataColumn
        Private columnPicture As Global.System.Data.DataColumn
        Private columnReference As Global.System.Data.DataColumn
        Private columnHireDate As Global.System.Data.DataColumn
        Private columnStatus As Global.System.Data.DataColumn
        Private columnEmgRelation As Global.System.Data.DataColumn
        Private columnCrew As Global.System.Data.DataColumn
        Private columnPayRate As Global.System.Data.DataColumn
        Private columnDOB As Global.System.Data.DataColumn
        Private columnSSNo As Global.System.Data.DataColumn
        Private columnSex As Global.System.Data.DataColumn
        Private columnMaritalStatus As Global.System.Data.DataColumn
        Private columnUser1 As Global.System.Data.DataColumn
        Private columnUser2 As Global.System.Data.DataColumn
        Private columnUser3 As Global.System.Data.DataColumn
        Private columnUser4 As Global.System.Data.DataColumn
        Private columnUser5 As Global.System.Data.DataColumn
        Private columnUser6 As Global.System.Data.DataColumn
        Private columnUser7 As Global.System.Data.DataColumn
        Private columnUser8 As Global.System.Data.DataColumn
        Private columnJobTitle As Global.System.Data.DataColumn
        Private columnCharges As Global.System.Data.DataColumn
        Private columnEMail As Global.System.Data.DataColumn
        Private columnInactive As Global.System.Data.DataColumn
        Private columnResume As Global.System.Data.DataColumn
        Private columnRehire As Global.System.Data.DataColumn
        Private columnTermDate As Global.System.Data.DataColumn
        Private columnReasonLeaving As Global.System.Data.DataColumn
        Private columnSecurity As Global.System.Data.DataColumn
        Private columnOfficePhone As Global.System.Data.DataColumn
        Private columnOfficeExt As Global.System.Data.DataColumn
        Private columnIsMechanic As Global.System.Data.DataColumn
        Private columnCountry As Global.System.Data.DataColumn
        Private columnReportsTo As Global.System.Data.DataColumn
        Private columnMemo As Global.System.Data.DataColumn
        Private columnDepartment As Global.System.Data.DataColumn
        Private columnCitizenProof As Global.System.Data.DataColumn
        Private columnExemptions As Global.System.Data.DataColumn
        Private columnAddAmount As Global.System.Data.DataColumn
        Private columnPayroll1 As Global.System.Data.DataColumn
        Private columnPayroll2 As Global.System.Data.DataColumn
        Private columnPayroll3 As Global.System.Data.DataColumn
        Private columnSecurityLevel As Global.System.Data.DataColumn
        Private columnSecurityDate As Global.System.Data.DataColumn
        Private columnMemo1 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "Employees"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Public ReadOnly Property EmployIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployID
            End Get
        End Property

        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property

        Public ReadOnly Property HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhone
            End Get
        End Property

        Public ReadOnly Property MobilePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobilePhone
            End Get
        End Property

        Public ReadOnly Property CellPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellPhone
            End Get
        End Property

        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property

        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property

        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

        Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property

        Public ReadOnly Property EmgContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmgContact
            End Get
        End Property

        Public ReadOnly Property EmgPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmgPhone
            End Get
        End Property

        Public ReadOnly Property MTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMType
            End Get
        End Property

        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property

        Public ReadOnly Property PictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture
            End Get
        End Property

        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property

        Public ReadOnly Property HireDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHireDate
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property EmgRelationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmgRelation
            End Get
        End Property

        Public ReadOnly Property CrewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrew
            End Get
        End Property

        Public ReadOnly Property PayRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRate
            End Get
        End Property

        Public ReadOnly Property DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOB
            End Get
        End Property

        Public ReadOnly Property SSNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSNo
            End Get
        End Property

        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property

        Public ReadOnly Property MaritalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaritalStatus
            End Get
        End Property

        Public ReadOnly Property User1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser1
            End Get
        End Property

        Public ReadOnly Property User2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser2
            End Get
        End Property

        Public ReadOnly Property User3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser3
            End Get
        End Property

        Public ReadOnly Property User4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser4
            End Get
        End Property

        Public ReadOnly Property User5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser5
            End Get
        End Property

        Public ReadOnly Property User6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser6
            End Get
        End Property

        Public ReadOnly Property User7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser7
            End Get
        End Property

        Public ReadOnly Property User8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser8
            End Get
        End Property

        Public ReadOnly Property JobTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobTitle
            End Get
        End Property

        Public ReadOnly Property ChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharges
            End Get
        End Property

        Public ReadOnly Property EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail
            End Get
        End Property

        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property

        Public ReadOnly Property ResumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResume
            End Get
        End Property

        Public ReadOnly Property RehireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRehire
            End Get
        End Property

        Public ReadOnly Property TermDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermDate
            End Get
        End Property

        Public ReadOnly Property ReasonLeavingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReasonLeaving
            End Get
        End Property

        Public ReadOnly Property SecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurity
            End Get
        End Property

        Public ReadOnly Property OfficePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficePhone
            End Get
        End Property

        Public ReadOnly Property OfficeExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficeExt
            End Get
        End Property

        Public ReadOnly Property IsMechanicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMechanic
            End Get
        End Property

        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property

        Public ReadOnly Property ReportsToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportsTo
            End Get
        End Property

        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property

        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property

        Public ReadOnly Property CitizenProofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitizenProof
            End Get
        End Property

        Public ReadOnly Property ExemptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExemptions
            End Get
        End Property

        Public ReadOnly Property AddAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddAmount
            End Get
        End Property

        Public ReadOnly Property Payroll1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayroll1
            End Get
        End Property

        Public ReadOnly Property Payroll2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayroll2
            End Get
        End Property

        Public ReadOnly Property Payroll3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayroll3
            End Get
        End Property

        Public ReadOnly Property SecurityLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityLevel
            End Get
        End Property

        Public ReadOnly Property SecurityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityDate
            End Get
        End Property

        Public ReadOnly Property Memo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo1
            End Get
        End Property

        Public Event EmployeesRowChanging As EmployeesRowChangeEventHandler
        Public Event EmployeesRowChanged As EmployeesRowChangeEventHandler
        Public Event EmployeesRowDeleting As EmployeesRowChangeEventHandler
        Public Event EmployeesRowDeleted As EmployeesRowChangeEventHandler

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeesDataTable()
        End Function

        Private Sub InitClass()
            Me.columnEmployID = New Global.System.Data.DataColumn("EmployID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnMobilePhone = New Global.System.Data.DataColumn("MobilePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobilePhone)
            Me.columnCellPhone = New Global.System.Data.DataColumn("CellPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPhone)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnEmgContact = New Global.System.Data.DataColumn("EmgContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmgContact)
            Me.columnEmgPhone = New Global.System.Data.DataColumn("EmgPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmgPhone)
            Me.columnMType = New Global.System.Data.DataColumn("MType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMType)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnHireDate = New Global.System.Data.DataColumn("HireDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHireDate)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnEmgRelation = New Global.System.Data.DataColumn("EmgRelation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmgRelation)
            Me.columnCrew = New Global.System.Data.DataColumn("Crew", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrew)
            Me.columnPayRate = New Global.System.Data.DataColumn("PayRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate)
            Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB)
            Me.columnSSNo = New Global.System.Data.DataColumn("SSNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSNo)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnMaritalStatus = New Global.System.Data.DataColumn("MaritalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnUser1 = New Global.System.Data.DataColumn("User1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser1)
            Me.columnUser2 = New Global.System.Data.DataColumn("User2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser2)
            Me.columnUser3 = New Global.System.Data.DataColumn("User3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser3)
            Me.columnUser4 = New Global.System.Data.DataColumn("User4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser4)
            Me.columnUser5 = New Global.System.Data.DataColumn("User5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser5)
            Me.columnUser6 = New Global.System.Data.DataColumn("User6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser6)
            Me.columnUser7 = New Global.System.Data.DataColumn("User7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser7)
            Me.columnUser8 = New Global.System.Data.DataColumn("User8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser8)
            Me.columnJobTitle = New Global.System.Data.DataColumn("JobTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTitle)
            Me.columnCharges = New Global.System.Data.DataColumn("Charges", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharges)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnResume = New Global.System.Data.DataColumn("Resume", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResume)
            Me.columnRehire = New Global.System.Data.DataColumn("Rehire", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRehire)
            Me.columnTermDate = New Global.System.Data.DataColumn("TermDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermDate)
            Me.columnReasonLeaving = New Global.System.Data.DataColumn("ReasonLeaving", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReasonLeaving)
            Me.columnSecurity = New Global.System.Data.DataColumn("Security", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity)
            Me.columnOfficePhone = New Global.System.Data.DataColumn("OfficePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficePhone)
            Me.columnOfficeExt = New Global.System.Data.DataColumn("OfficeExt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficeExt)
            Me.columnIsMechanic = New Global.System.Data.DataColumn("IsMechanic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMechanic)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnReportsTo = New Global.System.Data.DataColumn("ReportsTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportsTo)
            Me.columnMemo = New Global.System.Data.DataColumn("Memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnCitizenProof = New Global.System.Data.DataColumn("CitizenProof", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitizenProof)
            Me.columnExemptions = New Global.System.Data.DataColumn("Exemptions", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExemptions)
            Me.columnAddAmount = New Global.System.Data.DataColumn("AddAmount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddAmount)
            Me.columnPayroll1 = New Global.System.Data.DataColumn("Payroll1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayroll1)
            Me.columnPayroll2 = New Global.System.Data.DataColumn("Payroll2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayroll2)
            Me.columnPayroll3 = New Global.System.Data.DataColumn("Payroll3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayroll3)
            Me.columnSecurityLevel = New Global.System.Data.DataColumn("SecurityLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityLevel)
            Me.columnSecurityDate = New Global.System.Data.DataColumn("SecurityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityDate)
            Me.columnMemo1 = New Global.System.Data.DataColumn("Memo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemo1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmployID}, True))
            Me.columnEmployID.AutoIncrement = True
            Me.columnEmployID.AutoIncrementSeed = -1
            Me.columnEmployID.AutoIncrementStep = -1
            Me.columnEmployID.AllowDBNull = False
            Me.columnEmployID.Unique = True
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeesRow)
        End Function
    End Class

    Public Class ToolInspectRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Public Delegate Sub CheckoutRowChangeEventHandler(ByVal sender As Object, ByVal e As CheckoutRowChangeEvent)

    Public Class CheckoutRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CheckoutRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CheckoutRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CheckoutRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub ToolInspectRowChangeEventHandler(ByVal sender As Object, ByVal e As ToolInspectRowChangeEvent)

    Public Class ToolInspectRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ToolInspectRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ToolInspectRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ToolInspectRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialRowChangeEvent)

    Public Class SpecialRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SpecialRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SpecialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SpecialRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub EmployeesRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeesRowChangeEvent)

    Public Class EmployeesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EmployeesRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As EmployeesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As EmployeesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Delegate Sub QuickAssignRowChangeEventHandler(ByVal sender As Object, ByVal e As QuickAssignRowChangeEvent)

    Public Class QuickAssignRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As QuickAssignRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As QuickAssignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As QuickAssignRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
