Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrew
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PayRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SSNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaritalStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaritalStatus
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
        Public ReadOnly Property JobTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InactiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInactive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RehireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRehire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TermDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReasonLeavingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReasonLeaving
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OfficePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OfficeExtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficeExt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IsMechanicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsMechanic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportsToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportsTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property recMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecMemo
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
        Public ReadOnly Property CitizenProofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitizenProof
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExemptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExemptions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Payroll1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayroll1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Payroll2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayroll2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Payroll3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayroll3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecurityLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecurityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployeesRow
            Get
                Return CType(Me.Rows(index),EmployeesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeesRowChanging As EmployeesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeesRowChanged As EmployeesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeesRowDeleting As EmployeesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EmployeesRowDeleted As EmployeesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEmployeesRow(ByVal row As EmployeesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEmployeesRow( _
                    ByVal Name As String,  _
                    ByVal Title As String,  _
                    ByVal HomePhone As String,  _
                    ByVal MobilePhone As String,  _
                    ByVal CellPhone As String,  _
                    ByVal Address1 As String,  _
                    ByVal Address2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal ZipCode As String,  _
                    ByVal EmgContact As String,  _
                    ByVal EmgPhone As String,  _
                    ByVal MType As Short,  _
                    ByVal Notes As String,  _
                    ByVal Picture() As Byte,  _
                    ByVal Reference As String,  _
                    ByVal HireDate As String,  _
                    ByVal Status As String,  _
                    ByVal EmgRelation As String,  _
                    ByVal Crew As String,  _
                    ByVal PayRate As String,  _
                    ByVal DOB As Date,  _
                    ByVal SSNo As String,  _
                    ByVal Sex As String,  _
                    ByVal MaritalStatus As String,  _
                    ByVal User1 As String,  _
                    ByVal User2 As String,  _
                    ByVal User3 As String,  _
                    ByVal User4 As String,  _
                    ByVal User5 As String,  _
                    ByVal User6 As String,  _
                    ByVal User7 As String,  _
                    ByVal User8 As String,  _
                    ByVal JobTitle As String,  _
                    ByVal Charges As String,  _
                    ByVal EMail As String,  _
                    ByVal Inactive As Short,  _
                    ByVal _Resume As Short,  _
                    ByVal Rehire As Short,  _
                    ByVal TermDate As String,  _
                    ByVal ReasonLeaving As String,  _
                    ByVal Security As String,  _
                    ByVal OfficePhone As String,  _
                    ByVal OfficeExt As String,  _
                    ByVal IsMechanic As Boolean,  _
                    ByVal Country As String,  _
                    ByVal ReportsTo As String,  _
                    ByVal recMemo As String,  _
                    ByVal Department As String,  _
                    ByVal CitizenProof As Boolean,  _
                    ByVal Exemptions As Integer,  _
                    ByVal AddAmount As Double,  _
                    ByVal Payroll1 As String,  _
                    ByVal Payroll2 As String,  _
                    ByVal Payroll3 As String,  _
                    ByVal SecurityLevel As String,  _
                    ByVal SecurityDate As Date) As EmployeesRow
            Dim rowEmployeesRow As EmployeesRow = CType(Me.NewRow,EmployeesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Name, Title, HomePhone, MobilePhone, CellPhone, Address1, Address2, City, State, ZipCode, EmgContact, EmgPhone, MType, Notes, Picture, Reference, HireDate, Status, EmgRelation, Crew, PayRate, DOB, SSNo, Sex, MaritalStatus, User1, User2, User3, User4, User5, User6, User7, User8, JobTitle, Charges, EMail, Inactive, _Resume, Rehire, TermDate, ReasonLeaving, Security, OfficePhone, OfficeExt, IsMechanic, Country, ReportsTo, recMemo, Department, CitizenProof, Exemptions, AddAmount, Payroll1, Payroll2, Payroll3, SecurityLevel, SecurityDate}
            rowEmployeesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEmployeesRow)
            Return rowEmployeesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEmployID(ByVal EmployID As Integer) As EmployeesRow
            Return CType(Me.Rows.Find(New Object() {EmployID}),EmployeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeesDataTable = CType(MyBase.Clone,EmployeesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEmployID = MyBase.Columns("EmployID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnHomePhone = MyBase.Columns("HomePhone")
            Me.columnMobilePhone = MyBase.Columns("MobilePhone")
            Me.columnCellPhone = MyBase.Columns("CellPhone")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnEmgContact = MyBase.Columns("EmgContact")
            Me.columnEmgPhone = MyBase.Columns("EmgPhone")
            Me.columnMType = MyBase.Columns("MType")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnHireDate = MyBase.Columns("HireDate")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnEmgRelation = MyBase.Columns("EmgRelation")
            Me.columnCrew = MyBase.Columns("Crew")
            Me.columnPayRate = MyBase.Columns("PayRate")
            Me.columnDOB = MyBase.Columns("DOB")
            Me.columnSSNo = MyBase.Columns("SSNo")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnMaritalStatus = MyBase.Columns("MaritalStatus")
            Me.columnUser1 = MyBase.Columns("User1")
            Me.columnUser2 = MyBase.Columns("User2")
            Me.columnUser3 = MyBase.Columns("User3")
            Me.columnUser4 = MyBase.Columns("User4")
            Me.columnUser5 = MyBase.Columns("User5")
            Me.columnUser6 = MyBase.Columns("User6")
            Me.columnUser7 = MyBase.Columns("User7")
            Me.columnUser8 = MyBase.Columns("User8")
            Me.columnJobTitle = MyBase.Columns("JobTitle")
            Me.columnCharges = MyBase.Columns("Charges")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnResume = MyBase.Columns("Resume")
            Me.columnRehire = MyBase.Columns("Rehire")
            Me.columnTermDate = MyBase.Columns("TermDate")
            Me.columnReasonLeaving = MyBase.Columns("ReasonLeaving")
            Me.columnSecurity = MyBase.Columns("Security")
            Me.columnOfficePhone = MyBase.Columns("OfficePhone")
            Me.columnOfficeExt = MyBase.Columns("OfficeExt")
            Me.columnIsMechanic = MyBase.Columns("IsMechanic")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnReportsTo = MyBase.Columns("ReportsTo")
            Me.columnrecMemo = MyBase.Columns("recMemo")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnCitizenProof = MyBase.Columns("CitizenProof")
            Me.columnExemptions = MyBase.Columns("Exemptions")
            Me.columnAddAmount = MyBase.Columns("AddAmount")
            Me.columnPayroll1 = MyBase.Columns("Payroll1")
            Me.columnPayroll2 = MyBase.Columns("Payroll2")
            Me.columnPayroll3 = MyBase.Columns("Payroll3")
            Me.columnSecurityLevel = MyBase.Columns("SecurityLevel")
            Me.columnSecurityDate = MyBase.Columns("SecurityDate")
        End Sub
        
    End Class
    
End Class
