Option Strict Off
Option Explicit On

' Typed DataSet of the Contacts module: the MCMain tables its main screen binds to (Contacts,
' Attachments, AltContacts, Rec_Links, Special) and the tables its helpers add rows to (ModSettings,
' Contacts_Assign). Columns a table does not list here are added by Fill from the database.
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("MCMainDataSet")>
Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet

    Private tableContacts As ContactsDataTable
    Private tableAttachments As AttachmentsDataTable
    Private tableAltContacts As AltContactsDataTable
    Private tableRec_Links As Rec_LinksDataTable
    Private tableSpecial As SpecialDataTable
    Private tableModSettings As ModSettingsDataTable
    Private tableContacts_Assign As Contacts_AssignDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Public ReadOnly Property Contacts() As ContactsDataTable
        Get
            Return Me.tableContacts
        End Get
    End Property

    Public ReadOnly Property Attachments() As AttachmentsDataTable
        Get
            Return Me.tableAttachments
        End Get
    End Property

    Public ReadOnly Property AltContacts() As AltContactsDataTable
        Get
            Return Me.tableAltContacts
        End Get
    End Property

    Public ReadOnly Property Rec_Links() As Rec_LinksDataTable
        Get
            Return Me.tableRec_Links
        End Get
    End Property

    Public ReadOnly Property Special() As SpecialDataTable
        Get
            Return Me.tableSpecial
        End Get
    End Property

    Public ReadOnly Property ModSettings() As ModSettingsDataTable
        Get
            Return Me.tableModSettings
        End Get
    End Property

    Public ReadOnly Property Contacts_Assign() As Contacts_AssignDataTable
        Get
            Return Me.tableContacts_Assign
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MCMainDataSet = CType(MyBase.Clone(), MCMainDataSet)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableContacts = CType(MyBase.Tables("Contacts"), ContactsDataTable)
        Me.tableAttachments = CType(MyBase.Tables("Attachments"), AttachmentsDataTable)
        Me.tableAltContacts = CType(MyBase.Tables("AltContacts"), AltContactsDataTable)
        Me.tableRec_Links = CType(MyBase.Tables("Rec_Links"), Rec_LinksDataTable)
        Me.tableSpecial = CType(MyBase.Tables("Special"), SpecialDataTable)
        Me.tableModSettings = CType(MyBase.Tables("ModSettings"), ModSettingsDataTable)
        Me.tableContacts_Assign = CType(MyBase.Tables("Contacts_Assign"), Contacts_AssignDataTable)
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "MCMainDataSet"
        Me.EnforceConstraints = True
        Me.tableContacts = New ContactsDataTable()
        MyBase.Tables.Add(Me.tableContacts)
        Me.tableAttachments = New AttachmentsDataTable()
        MyBase.Tables.Add(Me.tableAttachments)
        Me.tableAltContacts = New AltContactsDataTable()
        MyBase.Tables.Add(Me.tableAltContacts)
        Me.tableRec_Links = New Rec_LinksDataTable()
        MyBase.Tables.Add(Me.tableRec_Links)
        Me.tableSpecial = New SpecialDataTable()
        MyBase.Tables.Add(Me.tableSpecial)
        Me.tableModSettings = New ModSettingsDataTable()
        MyBase.Tables.Add(Me.tableModSettings)
        Me.tableContacts_Assign = New Contacts_AssignDataTable()
        MyBase.Tables.Add(Me.tableContacts_Assign)
    End Sub

    ''' <summary>Adds a counter key column: unique, new rows numbered -1, -2, ...</summary>
    Private Shared Sub AddCounter(ByVal table As Global.System.Data.DataTable, ByVal name As String)
        Dim col As Global.System.Data.DataColumn = table.Columns.Add(name, GetType(Integer))
        col.AutoIncrement = True
        col.AutoIncrementSeed = -1
        col.AutoIncrementStep = -1
        col.AllowDBNull = False
        col.Unique = True
        table.PrimaryKey = New Global.System.Data.DataColumn() {col}
    End Sub

    Private Shared Sub AddColumns(ByVal table As Global.System.Data.DataTable, ByVal type As Global.System.Type, ByVal ParamArray names() As String)
        For Each name As String In names
            table.Columns.Add(name, type)
        Next
    End Sub

    <Global.System.Serializable()>
    Partial Public Class ContactsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Contacts"
            Me.BeginInit()
            AddCounter(Me, "ContactCnt")
            AddColumns(Me, GetType(String), "Reference", "Company", "FirstName", "LastName", "ContactTitle", "Address1", "Address2", "City", "State", "Country", "Zip", "Account",
                       "BusinessPhone", "Extension", "FaxNumber", "MobilePhone", "VoiceMail", "ContactEmail", "recMemo")
            AddColumns(Me, GetType(Short), "ContactType", "Temp")
            AddColumns(Me, GetType(String), "Editor", "Description", "AltName", "AltTitle", "AltPhone", "AltEmail", "User1", "User2", "User3", "User4", "User5", "User6", "WebSite")
            AddColumns(Me, GetType(Boolean), "InActive")
            AddColumns(Me, GetType(Date), "DateEstablished")
            AddColumns(Me, GetType(String), "ContactName", "BillCompany", "BillAddress1", "BillAddress2", "BillCity", "BillState", "BillPostal", "BillCountry",
                       "User7", "User8", "Rating", "RatingNotes", "Classification", "Notes", "RTF")
            AddColumns(Me, GetType(Integer), "ContactID")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class AttachmentsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Attachments"
            Me.BeginInit()
            AddCounter(Me, "AttachCnt")
            AddColumns(Me, GetType(Short), "ModuleNo")
            AddColumns(Me, GetType(Integer), "ParentID")
            AddColumns(Me, GetType(String), "Description", "Path")
            AddColumns(Me, GetType(Short), "AttType")
            AddColumns(Me, GetType(Integer), "PONum")
            AddColumns(Me, GetType(String), "Module", "Link")
            AddColumns(Me, GetType(Integer), "AttachID")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class AltContactsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "AltContacts"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(Integer), "ContactID")
            AddColumns(Me, GetType(String), "AltName", "AltTitle", "AltEmail", "AltPhone", "AltExt", "AltMobile", "AltFax")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class Rec_LinksDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Rec_Links"
            Me.BeginInit()
            AddCounter(Me, "LinkID")
            AddColumns(Me, GetType(Integer), "ModuleNo", "ParentID", "ChildID")
            AddColumns(Me, GetType(String), "Description")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class SpecialDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Special"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(Integer), "ParentID")
            AddColumns(Me, GetType(Short), "ModuleNo", "Type")
            AddColumns(Me, GetType(String), "GroupName", "Title1", "Title2", "Title3", "Title4", "Title5", "Title6", "Title7", "Title8", "Title9", "Title10",
                       "Field1", "Field2", "Field3", "Field4", "Field5", "Field6", "Field7", "Field8", "Field9", "Field10")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class ModSettingsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "ModSettings"
            Me.BeginInit()
            AddCounter(Me, "SettingsID")
            AddColumns(Me, GetType(Integer), "ModuleNo")
            AddColumns(Me, GetType(String), "UserGroup", "User1", "User2", "User3", "User4", "User5", "User6", "User7", "User8", "GrpTitle",
                       "Title1", "Title2", "Title3", "Title4", "Title5", "Title6", "Title7", "Title8", "Title9", "User9", "OptionsString", "User10",
                       "Option1", "Option2", "Option3", "Option4", "Option5")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class Contacts_AssignDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Contacts_Assign"
            Me.BeginInit()
            AddCounter(Me, "AssignID")
            AddColumns(Me, GetType(Integer), "GroupCnt", "ContactCnt")
            AddColumns(Me, GetType(String), "Description")
            Me.EndInit()
        End Sub
    End Class
End Class
