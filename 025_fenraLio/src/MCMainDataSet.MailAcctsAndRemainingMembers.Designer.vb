Option Strict Off
Option Explicit On

' The pieces of the typed dataset that no file held: the MailAccts table and row, the table
' members and row members missing from the other pieces, and the row-change event classes.
Partial Public Class MCMainDataSet

    Partial Public Class ContactsDataTable

        Public ReadOnly Property AltNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltName
            End Get
        End Property

        Public ReadOnly Property AltTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltTitle
            End Get
        End Property

        Public ReadOnly Property AltPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltPhone
            End Get
        End Property

        Public ReadOnly Property AltEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltEmail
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

        Public ReadOnly Property WebSiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite
            End Get
        End Property

        Public ReadOnly Property InActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInActive
            End Get
        End Property

        Public ReadOnly Property DateEstablishedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateEstablished
            End Get
        End Property

        Public ReadOnly Property ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property

        Public ReadOnly Property BillCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCompany
            End Get
        End Property

        Public ReadOnly Property BillAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillAddress1
            End Get
        End Property

        Public ReadOnly Property BillAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillAddress2
            End Get
        End Property

        Public ReadOnly Property BillCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCity
            End Get
        End Property

        Public ReadOnly Property BillStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillState
            End Get
        End Property

        Public ReadOnly Property BillPostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillPostal
            End Get
        End Property

        Public ReadOnly Property BillCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCountry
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

        Public ReadOnly Property RatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRating
            End Get
        End Property

        Public ReadOnly Property RatingNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatingNotes
            End Get
        End Property

        Public ReadOnly Property ClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassification
            End Get
        End Property

        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property

        Public ReadOnly Property RTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTF
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnContactCnt = MyBase.Columns("ContactCnt")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnContactTitle = MyBase.Columns("ContactTitle")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnBusinessPhone = MyBase.Columns("BusinessPhone")
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnFaxNumber = MyBase.Columns("FaxNumber")
            Me.columnMobilePhone = MyBase.Columns("MobilePhone")
            Me.columnVoiceMail = MyBase.Columns("VoiceMail")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnRecMemo = MyBase.Columns("RecMemo")
            Me.columnContactType = MyBase.Columns("ContactType")
            Me.columnTemp = MyBase.Columns("Temp")
            Me.columnEditor = MyBase.Columns("Editor")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAltName = MyBase.Columns("AltName")
            Me.columnAltTitle = MyBase.Columns("AltTitle")
            Me.columnAltPhone = MyBase.Columns("AltPhone")
            Me.columnAltEmail = MyBase.Columns("AltEmail")
            Me.columnUser1 = MyBase.Columns("User1")
            Me.columnUser2 = MyBase.Columns("User2")
            Me.columnUser3 = MyBase.Columns("User3")
            Me.columnUser4 = MyBase.Columns("User4")
            Me.columnUser5 = MyBase.Columns("User5")
            Me.columnUser6 = MyBase.Columns("User6")
            Me.columnWebSite = MyBase.Columns("WebSite")
            Me.columnInActive = MyBase.Columns("InActive")
            Me.columnDateEstablished = MyBase.Columns("DateEstablished")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnBillCompany = MyBase.Columns("BillCompany")
            Me.columnBillAddress1 = MyBase.Columns("BillAddress1")
            Me.columnBillAddress2 = MyBase.Columns("BillAddress2")
            Me.columnBillCity = MyBase.Columns("BillCity")
            Me.columnBillState = MyBase.Columns("BillState")
            Me.columnBillPostal = MyBase.Columns("BillPostal")
            Me.columnBillCountry = MyBase.Columns("BillCountry")
            Me.columnUser7 = MyBase.Columns("User7")
            Me.columnUser8 = MyBase.Columns("User8")
            Me.columnRating = MyBase.Columns("Rating")
            Me.columnRatingNotes = MyBase.Columns("RatingNotes")
            Me.columnClassification = MyBase.Columns("Classification")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnRTF = MyBase.Columns("RTF")
        End Sub

        Private Sub InitClass()
            Me.columnContactCnt = New Global.System.Data.DataColumn("ContactCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactCnt)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnContactTitle = New Global.System.Data.DataColumn("ContactTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactTitle)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnBusinessPhone = New Global.System.Data.DataColumn("BusinessPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessPhone)
            Me.columnExtension = New Global.System.Data.DataColumn("Extension", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtension)
            Me.columnFaxNumber = New Global.System.Data.DataColumn("FaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxNumber)
            Me.columnMobilePhone = New Global.System.Data.DataColumn("MobilePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobilePhone)
            Me.columnVoiceMail = New Global.System.Data.DataColumn("VoiceMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoiceMail)
            Me.columnContactEmail = New Global.System.Data.DataColumn("ContactEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactEmail)
            Me.columnRecMemo = New Global.System.Data.DataColumn("RecMemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecMemo)
            Me.columnContactType = New Global.System.Data.DataColumn("ContactType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactType)
            Me.columnTemp = New Global.System.Data.DataColumn("Temp", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp)
            Me.columnEditor = New Global.System.Data.DataColumn("Editor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditor)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAltName = New Global.System.Data.DataColumn("AltName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltName)
            Me.columnAltTitle = New Global.System.Data.DataColumn("AltTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltTitle)
            Me.columnAltPhone = New Global.System.Data.DataColumn("AltPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltPhone)
            Me.columnAltEmail = New Global.System.Data.DataColumn("AltEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltEmail)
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
            Me.columnWebSite = New Global.System.Data.DataColumn("WebSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebSite)
            Me.columnInActive = New Global.System.Data.DataColumn("InActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInActive)
            Me.columnDateEstablished = New Global.System.Data.DataColumn("DateEstablished", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateEstablished)
            Me.columnContactName = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactName)
            Me.columnBillCompany = New Global.System.Data.DataColumn("BillCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCompany)
            Me.columnBillAddress1 = New Global.System.Data.DataColumn("BillAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAddress1)
            Me.columnBillAddress2 = New Global.System.Data.DataColumn("BillAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillAddress2)
            Me.columnBillCity = New Global.System.Data.DataColumn("BillCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCity)
            Me.columnBillState = New Global.System.Data.DataColumn("BillState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillState)
            Me.columnBillPostal = New Global.System.Data.DataColumn("BillPostal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillPostal)
            Me.columnBillCountry = New Global.System.Data.DataColumn("BillCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCountry)
            Me.columnUser7 = New Global.System.Data.DataColumn("User7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser7)
            Me.columnUser8 = New Global.System.Data.DataColumn("User8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser8)
            Me.columnRating = New Global.System.Data.DataColumn("Rating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRating)
            Me.columnRatingNotes = New Global.System.Data.DataColumn("RatingNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatingNotes)
            Me.columnClassification = New Global.System.Data.DataColumn("Classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassification)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnRTF = New Global.System.Data.DataColumn("RTF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTF)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContactCnt}, true))
            Me.columnContactCnt.AutoIncrement = true
            Me.columnContactCnt.AutoIncrementSeed = -1
            Me.columnContactCnt.AutoIncrementStep = -1
            Me.columnContactCnt.AllowDBNull = false
            Me.columnContactCnt.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContactsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContactsRow)
        End Function
    End Class

    Public Delegate Sub ContactsRowChangeEventHandler(ByVal sender As Object, ByVal e As ContactsRowChangeEvent)

    Public Class ContactsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ContactsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ContactsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ContactsRow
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

    Partial Public Class EmployeesDataTable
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
        Private columnrecMemo As Global.System.Data.DataColumn
        Private columnDepartment As Global.System.Data.DataColumn
        Private columnCitizenProof As Global.System.Data.DataColumn
        Private columnExemptions As Global.System.Data.DataColumn
        Private columnAddAmount As Global.System.Data.DataColumn
        Private columnPayroll1 As Global.System.Data.DataColumn
        Private columnPayroll2 As Global.System.Data.DataColumn
        Private columnPayroll3 As Global.System.Data.DataColumn
        Private columnSecurityLevel As Global.System.Data.DataColumn
        Private columnSecurityDate As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Employees"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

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

        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
    End Class

    Partial Public Class EmployeesRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEmployees = CType(Me.Table,EmployeesDataTable)
        End Sub
    End Class

    Public Delegate Sub EmployeesRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeesRowChangeEvent)

    Public Class EmployeesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EmployeesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As EmployeesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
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

    Partial Public Class MainSettingsDataTable

        Public Sub New()
            MyBase.New
            Me.TableName = "MainSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property

        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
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

        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property

        Public ReadOnly Property PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostal
            End Get
        End Property

        Public ReadOnly Property TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone
            End Get
        End Property

        Public ReadOnly Property FaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxNo
            End Get
        End Property

        Public ReadOnly Property AutoEmailToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoEmailTo
            End Get
        End Property

        Public ReadOnly Property PWOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPWOn
            End Get
        End Property

        Public ReadOnly Property TaxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxID
            End Get
        End Property

        Public ReadOnly Property WebSiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebSite
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        Public ReadOnly Property OptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOptions
            End Get
        End Property

        Public ReadOnly Property ConserveInkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConserveInk
            End Get
        End Property

        Public ReadOnly Property ThemeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThemeColor
            End Get
        End Property

        Public ReadOnly Property UseAutoEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAutoEmail
            End Get
        End Property

        Public ReadOnly Property UseOutlookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseOutlook
            End Get
        End Property

        Public ReadOnly Property AutoExportTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoExportType
            End Get
        End Property

        Public ReadOnly Property AutoWOTypesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoWOTypes
            End Get
        End Property

        Public ReadOnly Property AutoIncludeSafetyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoIncludeSafety
            End Get
        End Property

        Public ReadOnly Property AutoIncludeIssuesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoIncludeIssues
            End Get
        End Property

        Public ReadOnly Property AuthorizedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuthorized
            End Get
        End Property

        Public ReadOnly Property UseWinAuthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseWinAuth
            End Get
        End Property

        Public ReadOnly Property KCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKCode
            End Get
        End Property

        Public ReadOnly Property AutoDaysAdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoDaysAdvance
            End Get
        End Property

        Public ReadOnly Property AutoIncludePOsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoIncludePOs
            End Get
        End Property

        Public ReadOnly Property NewWOToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewWOTo
            End Get
        End Property

        Public ReadOnly Property NewBuyToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewBuyTo
            End Get
        End Property

        Public ReadOnly Property NewIssueToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewIssueTo
            End Get
        End Property

        Public ReadOnly Property AutoIncludeNewWOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoIncludeNewWO
            End Get
        End Property

        Public ReadOnly Property PCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode
            End Get
        End Property

        Friend Sub InitVars()
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnSettingsID = MyBase.Columns("SettingsID")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnRegion = MyBase.Columns("Region")
            Me.columnPostal = MyBase.Columns("Postal")
            Me.columnTelephone = MyBase.Columns("Telephone")
            Me.columnFaxNo = MyBase.Columns("FaxNo")
            Me.columnAutoEmailTo = MyBase.Columns("AutoEmailTo")
            Me.columnPWOn = MyBase.Columns("PWOn")
            Me.columnTaxID = MyBase.Columns("TaxID")
            Me.columnWebSite = MyBase.Columns("WebSite")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnOptions = MyBase.Columns("Options")
            Me.columnConserveInk = MyBase.Columns("ConserveInk")
            Me.columnThemeColor = MyBase.Columns("ThemeColor")
            Me.columnUseAutoEmail = MyBase.Columns("UseAutoEmail")
            Me.columnUseOutlook = MyBase.Columns("UseOutlook")
            Me.columnAutoExportType = MyBase.Columns("AutoExportType")
            Me.columnAutoWOTypes = MyBase.Columns("AutoWOTypes")
            Me.columnAutoIncludeSafety = MyBase.Columns("AutoIncludeSafety")
            Me.columnAutoIncludeIssues = MyBase.Columns("AutoIncludeIssues")
            Me.columnAuthorized = MyBase.Columns("Authorized")
            Me.columnUseWinAuth = MyBase.Columns("UseWinAuth")
            Me.columnKCode = MyBase.Columns("KCode")
            Me.columnAutoDaysAdvance = MyBase.Columns("AutoDaysAdvance")
            Me.columnAutoIncludePOs = MyBase.Columns("AutoIncludePOs")
            Me.columnNewWOTo = MyBase.Columns("NewWOTo")
            Me.columnNewBuyTo = MyBase.Columns("NewBuyTo")
            Me.columnNewIssueTo = MyBase.Columns("NewIssueTo")
            Me.columnAutoIncludeNewWO = MyBase.Columns("AutoIncludeNewWO")
            Me.columnPCode = MyBase.Columns("PCode")
        End Sub
    End Class

    Partial Public Class MainSettingsRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMainSettings = CType(Me.Table,MainSettingsDataTable)
        End Sub
    End Class

    Public Delegate Sub MainSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As MainSettingsRowChangeEvent)

    Public Class MainSettingsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MainSettingsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MainSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MainSettingsRow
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

    <Global.System.Serializable()>  _
    Partial Public Class MailAcctsDataTable
        Inherits Global.System.Data.TypedTableBase(Of MailAcctsRow)

        Private columnSmtpServer As Global.System.Data.DataColumn
        Private columnSmtpUseSPA As Global.System.Data.DataColumn
        Private columnSmtpUserName As Global.System.Data.DataColumn
        Private columnSmtpPassword As Global.System.Data.DataColumn
        Private columnSmtpPort As Global.System.Data.DataColumn
        Private columnUserEmail As Global.System.Data.DataColumn
        Private columnUserName As Global.System.Data.DataColumn
        Private columnSSLType As Global.System.Data.DataColumn
        Private columnSPAUser As Global.System.Data.DataColumn
        Private columnSPAPass As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MailAccts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Friend Sub InitVars()
            Me.columnSmtpServer = MyBase.Columns("SmtpServer")
            Me.columnSmtpUseSPA = MyBase.Columns("SmtpUseSPA")
            Me.columnSmtpUserName = MyBase.Columns("SmtpUserName")
            Me.columnSmtpPassword = MyBase.Columns("SmtpPassword")
            Me.columnSmtpPort = MyBase.Columns("SmtpPort")
            Me.columnUserEmail = MyBase.Columns("UserEmail")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnSSLType = MyBase.Columns("SSLType")
            Me.columnSPAUser = MyBase.Columns("SPAUser")
            Me.columnSPAPass = MyBase.Columns("SPAPass")
        End Sub

        Private Sub InitClass()
            Me.columnSmtpServer = New Global.System.Data.DataColumn("SmtpServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpServer)
            Me.columnSmtpUseSPA = New Global.System.Data.DataColumn("SmtpUseSPA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpUseSPA)
            Me.columnSmtpUserName = New Global.System.Data.DataColumn("SmtpUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpUserName)
            Me.columnSmtpPassword = New Global.System.Data.DataColumn("SmtpPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpPassword)
            Me.columnSmtpPort = New Global.System.Data.DataColumn("SmtpPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpPort)
            Me.columnUserEmail = New Global.System.Data.DataColumn("UserEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserEmail)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnSSLType = New Global.System.Data.DataColumn("SSLType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSLType)
            Me.columnSPAUser = New Global.System.Data.DataColumn("SPAUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPAUser)
            Me.columnSPAPass = New Global.System.Data.DataColumn("SPAPass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPAPass)
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MailAcctsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MailAcctsRow)
        End Function
    End Class

    Partial Public Class MailAcctsRow
        Inherits Global.System.Data.DataRow

        Private tableMailAccts As MailAcctsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMailAccts = CType(Me.Table,MailAcctsDataTable)
        End Sub
    End Class

    Public Delegate Sub MailAcctsRowChangeEventHandler(ByVal sender As Object, ByVal e As MailAcctsRowChangeEvent)

    Public Class MailAcctsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MailAcctsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MailAcctsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MailAcctsRow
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
