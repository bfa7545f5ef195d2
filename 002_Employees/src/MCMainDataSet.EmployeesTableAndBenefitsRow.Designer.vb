Option Strict Off
Option Explicit On


Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEmployID = New Global.System.Data.DataColumn("EmployID", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnMobilePhone = New Global.System.Data.DataColumn("MobilePhone", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobilePhone)
            Me.columnCellPhone = New Global.System.Data.DataColumn("CellPhone", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPhone)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnEmgContact = New Global.System.Data.DataColumn("EmgContact", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmgContact)
            Me.columnEmgPhone = New Global.System.Data.DataColumn("EmgPhone", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmgPhone)
            Me.columnMType = New Global.System.Data.DataColumn("MType", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMType)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnHireDate = New Global.System.Data.DataColumn("HireDate", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHireDate)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnEmgRelation = New Global.System.Data.DataColumn("EmgRelation", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmgRelation)
            Me.columnCrew = New Global.System.Data.DataColumn("Crew", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrew)
            Me.columnPayRate = New Global.System.Data.DataColumn("PayRate", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRate)
            Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB)
            Me.columnSSNo = New Global.System.Data.DataColumn("SSNo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSNo)
            Me.columnSex = New Global.System.Data.DataColumn("Sex", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSex)
            Me.columnMaritalStatus = New Global.System.Data.DataColumn("MaritalStatus", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnUser1 = New Global.System.Data.DataColumn("User1", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser1)
            Me.columnUser2 = New Global.System.Data.DataColumn("User2", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser2)
            Me.columnUser3 = New Global.System.Data.DataColumn("User3", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser3)
            Me.columnUser4 = New Global.System.Data.DataColumn("User4", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser4)
            Me.columnUser5 = New Global.System.Data.DataColumn("User5", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser5)
            Me.columnUser6 = New Global.System.Data.DataColumn("User6", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser6)
            Me.columnUser7 = New Global.System.Data.DataColumn("User7", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser7)
            Me.columnUser8 = New Global.System.Data.DataColumn("User8", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser8)
            Me.columnJobTitle = New Global.System.Data.DataColumn("JobTitle", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobTitle)
            Me.columnCharges = New Global.System.Data.DataColumn("Charges", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharges)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnInactive = New Global.System.Data.DataColumn("Inactive", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInactive)
            Me.columnResume = New Global.System.Data.DataColumn("Resume", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            Me.columnResume.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ResumeColumn")
            Me.columnResume.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnResume")
            Me.columnResume.ExtendedProperties.Add("Generator_UserColumnName", "Resume")
            MyBase.Columns.Add(Me.columnResume)
            Me.columnRehire = New Global.System.Data.DataColumn("Rehire", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRehire)
            Me.columnTermDate = New Global.System.Data.DataColumn("TermDate", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermDate)
            Me.columnReasonLeaving = New Global.System.Data.DataColumn("ReasonLeaving", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReasonLeaving)
            Me.columnSecurity = New Global.System.Data.DataColumn("Security", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity)
            Me.columnOfficePhone = New Global.System.Data.DataColumn("OfficePhone", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficePhone)
            Me.columnOfficeExt = New Global.System.Data.DataColumn("OfficeExt", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficeExt)
            Me.columnIsMechanic = New Global.System.Data.DataColumn("IsMechanic", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMechanic)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnReportsTo = New Global.System.Data.DataColumn("ReportsTo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportsTo)
            Me.columnrecMemo = New Global.System.Data.DataColumn("recMemo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrecMemo)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnCitizenProof = New Global.System.Data.DataColumn("CitizenProof", GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitizenProof)
            Me.columnExemptions = New Global.System.Data.DataColumn("Exemptions", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExemptions)
            Me.columnAddAmount = New Global.System.Data.DataColumn("AddAmount", GetType(System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddAmount)
            Me.columnPayroll1 = New Global.System.Data.DataColumn("Payroll1", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayroll1)
            Me.columnPayroll2 = New Global.System.Data.DataColumn("Payroll2", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayroll2)
            Me.columnPayroll3 = New Global.System.Data.DataColumn("Payroll3", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayroll3)
            Me.columnSecurityLevel = New Global.System.Data.DataColumn("SecurityLevel", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityLevel)
            Me.columnSecurityDate = New Global.System.Data.DataColumn("SecurityDate", GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEmployID}, true))
            Me.columnEmployID.AutoIncrement = true
            Me.columnEmployID.AutoIncrementSeed = -1
            Me.columnEmployID.AutoIncrementStep = -1
            Me.columnEmployID.AllowDBNull = false
            Me.columnEmployID.Unique = true
            Me.columnName.MaxLength = 40
            Me.columnTitle.MaxLength = 40
            Me.columnHomePhone.MaxLength = 15
            Me.columnMobilePhone.MaxLength = 15
            Me.columnCellPhone.MaxLength = 15
            Me.columnAddress1.MaxLength = 30
            Me.columnAddress2.MaxLength = 30
            Me.columnCity.MaxLength = 30
            Me.columnState.MaxLength = 3
            Me.columnZipCode.MaxLength = 10
            Me.columnEmgContact.MaxLength = 40
            Me.columnEmgPhone.MaxLength = 15
            Me.columnNotes.MaxLength = 536870910
            Me.columnReference.MaxLength = 30
            Me.columnHireDate.MaxLength = 10
            Me.columnStatus.MaxLength = 20
            Me.columnEmgRelation.MaxLength = 30
            Me.columnCrew.MaxLength = 30
            Me.columnPayRate.MaxLength = 10
            Me.columnSSNo.MaxLength = 11
            Me.columnSex.MaxLength = 6
            Me.columnMaritalStatus.MaxLength = 11
            Me.columnUser1.MaxLength = 30
            Me.columnUser2.MaxLength = 30
            Me.columnUser3.MaxLength = 30
            Me.columnUser4.MaxLength = 30
            Me.columnUser5.MaxLength = 30
            Me.columnUser6.MaxLength = 30
            Me.columnUser7.MaxLength = 30
            Me.columnUser8.MaxLength = 30
            Me.columnJobTitle.MaxLength = 30
            Me.columnCharges.MaxLength = 15
            Me.columnEMail.MaxLength = 255
            Me.columnTermDate.MaxLength = 10
            Me.columnReasonLeaving.MaxLength = 50
            Me.columnSecurity.MaxLength = 30
            Me.columnOfficePhone.MaxLength = 30
            Me.columnOfficeExt.MaxLength = 5
            Me.columnCountry.MaxLength = 30
            Me.columnReportsTo.MaxLength = 40
            Me.columnrecMemo.MaxLength = 536870910
            Me.columnDepartment.MaxLength = 30
            Me.columnPayroll1.MaxLength = 30
            Me.columnPayroll2.MaxLength = 30
            Me.columnPayroll3.MaxLength = 30
            Me.columnSecurityLevel.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEmployeesRow() As EmployeesRow
            Return CType(Me.NewRow,EmployeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmployeesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmployeesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EmployeesRowChangedEvent) Is Nothing) Then
                RaiseEvent EmployeesRowChanged(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EmployeesRowChangingEvent) Is Nothing) Then
                RaiseEvent EmployeesRowChanging(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EmployeesRowDeletedEvent) Is Nothing) Then
                RaiseEvent EmployeesRowDeleted(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EmployeesRowDeletingEvent) Is Nothing) Then
                RaiseEvent EmployeesRowDeleting(Me, New EmployeesRowChangeEvent(CType(e.Row,EmployeesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEmployeesRow(ByVal row As EmployeesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As MCMainDataSet = New MCMainDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EmployeesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BenefitsRow
        Inherits Global.System.Data.DataRow
        
        Private tableBenefits As BenefitsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBenefits = CType(Me.Table,BenefitsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UniqueID() As Integer
            Get
                Return CType(Me(Me.tableBenefits.UniqueIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBenefits.UniqueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PensionEligible() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.PensionEligibleColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PensionEligible' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.PensionEligibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PensionJoin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.PensionJoinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PensionJoin' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.PensionJoinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PensionWithdraw() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.PensionWithdrawColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PensionWithdraw' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.PensionWithdrawColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FourKEligible() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.FourKEligibleColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FourKEligible' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.FourKEligibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FourKJoin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.FourKJoinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FourKJoin' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.FourKJoinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FourKWithdraw() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.FourKWithdrawColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FourKWithdraw' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.FourKWithdrawColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FourKPlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.FourKPlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FourKPlan' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.FourKPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditEligible() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.CreditEligibleColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditEligible' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.CreditEligibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditJoin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.CreditJoinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditJoin' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.CreditJoinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditWithdraw() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.CreditWithdrawColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditWithdraw' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.CreditWithdrawColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CreditPlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.CreditPlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreditPlan' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.CreditPlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OtherEligible() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBenefits.OtherEligibleColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherEligible' in table 'Benefits' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBenefits.OtherEligibleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
