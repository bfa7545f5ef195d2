Option Strict Off
Option Explicit On

' Typed-dataset pieces of MCMainDataSet that the designer files lack (generated pattern).
Partial Public Class MCMainDataSet

    Partial Public Class Asset_PartsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Asset_PartsRow)
        Private columnEquipCnt As Global.System.Data.DataColumn
        Private columnPartCnt As Global.System.Data.DataColumn
        Private columnSubID As Global.System.Data.DataColumn
        Private columnQtyNeed As Global.System.Data.DataColumn
        Private columnPartID As Global.System.Data.DataColumn
        Private columnAssetID As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "Asset_Parts"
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
        Public ReadOnly Property EquipCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipCnt
            End Get
        End Property
        Public ReadOnly Property PartCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCnt
            End Get
        End Property
        Public ReadOnly Property SubIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubID
            End Get
        End Property
        Public ReadOnly Property QtyNeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyNeed
            End Get
        End Property
        Public ReadOnly Property PartIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartID
            End Get
        End Property
        Public ReadOnly Property AssetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetID
            End Get
        End Property
        <Global.System.ComponentModel.Browsable(false)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As Asset_PartsRow
            Get
                Return CType(Me.Rows(index),Asset_PartsRow)
            End Get
        End Property
        Public Event Asset_PartsRowChanging As Asset_PartsRowChangeEventHandler
        Public Event Asset_PartsRowChanged As Asset_PartsRowChangeEventHandler
        Public Event Asset_PartsRowDeleting As Asset_PartsRowChangeEventHandler
        Public Event Asset_PartsRowDeleted As Asset_PartsRowChangeEventHandler
        Public Overloads Sub AddAsset_PartsRow(ByVal row As Asset_PartsRow)
            Me.Rows.Add(row)
        End Sub
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Asset_PartsDataTable = CType(MyBase.Clone,Asset_PartsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Asset_PartsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnEquipCnt = MyBase.Columns("EquipCnt")
            Me.columnPartCnt = MyBase.Columns("PartCnt")
            Me.columnSubID = MyBase.Columns("SubID")
            Me.columnQtyNeed = MyBase.Columns("QtyNeed")
            Me.columnPartID = MyBase.Columns("PartID")
            Me.columnAssetID = MyBase.Columns("AssetID")
        End Sub
        Private Sub InitClass()
            Me.columnEquipCnt = New Global.System.Data.DataColumn("EquipCnt", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipCnt)
            Me.columnPartCnt = New Global.System.Data.DataColumn("PartCnt", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCnt)
            Me.columnSubID = New Global.System.Data.DataColumn("SubID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubID)
            Me.columnQtyNeed = New Global.System.Data.DataColumn("QtyNeed", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyNeed)
            Me.columnPartID = New Global.System.Data.DataColumn("PartID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartID)
            Me.columnAssetID = New Global.System.Data.DataColumn("AssetID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetID)
        End Sub
        Public Function NewAsset_PartsRow() As Asset_PartsRow
            Return CType(Me.NewRow,Asset_PartsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Asset_PartsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Asset_PartsRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Asset_PartsRowChanged(Me, New Asset_PartsRowChangeEvent(CType(e.Row,Asset_PartsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Asset_PartsRowChanging(Me, New Asset_PartsRowChangeEvent(CType(e.Row,Asset_PartsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Asset_PartsRowDeleted(Me, New Asset_PartsRowChangeEvent(CType(e.Row,Asset_PartsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Asset_PartsRowDeleting(Me, New Asset_PartsRowChangeEvent(CType(e.Row,Asset_PartsRow), e.Action))
        End Sub
        Public Sub RemoveAsset_PartsRow(ByVal row As Asset_PartsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Asset_PartsRow
        Public Function IsSubIDNull() As Boolean
            Return Me.IsNull(Me.tableAsset_Parts.SubIDColumn)
        End Function
        Public Sub SetSubIDNull()
            Me(Me.tableAsset_Parts.SubIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [PartID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAsset_Parts.PartIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartID' in table 'Asset_Parts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsset_Parts.PartIDColumn) = value
            End Set
        End Property
        Public Function IsPartIDNull() As Boolean
            Return Me.IsNull(Me.tableAsset_Parts.PartIDColumn)
        End Function
        Public Sub SetPartIDNull()
            Me(Me.tableAsset_Parts.PartIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [AssetID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAsset_Parts.AssetIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetID' in table 'Asset_Parts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsset_Parts.AssetIDColumn) = value
            End Set
        End Property
        Public Function IsAssetIDNull() As Boolean
            Return Me.IsNull(Me.tableAsset_Parts.AssetIDColumn)
        End Function
        Public Sub SetAssetIDNull()
            Me(Me.tableAsset_Parts.AssetIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub Asset_PartsRowChangeEventHandler(ByVal sender As Object, ByVal e As Asset_PartsRowChangeEvent)

    Public Class Asset_PartsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Asset_PartsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Asset_PartsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As Asset_PartsRow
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

    Partial Public Class AttachmentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AttachmentsRow)
        Private columnAttachCnt As Global.System.Data.DataColumn
        Private columnModuleNo As Global.System.Data.DataColumn
        Private columnParentID As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnPath As Global.System.Data.DataColumn
        Private columnAttType As Global.System.Data.DataColumn
        Private columnPONum As Global.System.Data.DataColumn
        Private columnModule As Global.System.Data.DataColumn
        Private columnLink As Global.System.Data.DataColumn
        Private columnAttachID As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "Attachments"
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
        Public ReadOnly Property AttachCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachCnt
            End Get
        End Property
        Public ReadOnly Property ModuleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleNo
            End Get
        End Property
        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPath
            End Get
        End Property
        Public ReadOnly Property AttTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttType
            End Get
        End Property
        Public ReadOnly Property PONumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONum
            End Get
        End Property
        Public ReadOnly Property ModuleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModule
            End Get
        End Property
        Public ReadOnly Property LinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLink
            End Get
        End Property
        Public ReadOnly Property AttachIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachID
            End Get
        End Property
        <Global.System.ComponentModel.Browsable(false)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As AttachmentsRow
            Get
                Return CType(Me.Rows(index),AttachmentsRow)
            End Get
        End Property
        Public Event AttachmentsRowChanging As AttachmentsRowChangeEventHandler
        Public Event AttachmentsRowChanged As AttachmentsRowChangeEventHandler
        Public Event AttachmentsRowDeleting As AttachmentsRowChangeEventHandler
        Public Event AttachmentsRowDeleted As AttachmentsRowChangeEventHandler
        Public Overloads Sub AddAttachmentsRow(ByVal row As AttachmentsRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByAttachCnt(ByVal AttachCnt As Integer) As AttachmentsRow
            Return CType(Me.Rows.Find(New Object() {AttachCnt}),AttachmentsRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttachmentsDataTable = CType(MyBase.Clone,AttachmentsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttachmentsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnAttachCnt = MyBase.Columns("AttachCnt")
            Me.columnModuleNo = MyBase.Columns("ModuleNo")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnPath = MyBase.Columns("Path")
            Me.columnAttType = MyBase.Columns("AttType")
            Me.columnPONum = MyBase.Columns("PONum")
            Me.columnModule = MyBase.Columns("Module")
            Me.columnLink = MyBase.Columns("Link")
            Me.columnAttachID = MyBase.Columns("AttachID")
        End Sub
        Private Sub InitClass()
            Me.columnAttachCnt = New Global.System.Data.DataColumn("AttachCnt", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachCnt)
            Me.columnModuleNo = New Global.System.Data.DataColumn("ModuleNo", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleNo)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnPath = New Global.System.Data.DataColumn("Path", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPath)
            Me.columnAttType = New Global.System.Data.DataColumn("AttType", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttType)
            Me.columnPONum = New Global.System.Data.DataColumn("PONum", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONum)
            Me.columnModule = New Global.System.Data.DataColumn("Module", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModule)
            Me.columnLink = New Global.System.Data.DataColumn("Link", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLink)
            Me.columnAttachID = New Global.System.Data.DataColumn("AttachID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAttachCnt}, true))
            Me.columnAttachCnt.AutoIncrement = true
            Me.columnAttachCnt.AutoIncrementSeed = -1
            Me.columnAttachCnt.AutoIncrementStep = -1
            Me.columnAttachCnt.AllowDBNull = false
            Me.columnAttachCnt.Unique = true
        End Sub
        Public Function NewAttachmentsRow() As AttachmentsRow
            Return CType(Me.NewRow,AttachmentsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttachmentsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttachmentsRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AttachmentsRowChanged(Me, New AttachmentsRowChangeEvent(CType(e.Row,AttachmentsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AttachmentsRowChanging(Me, New AttachmentsRowChangeEvent(CType(e.Row,AttachmentsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AttachmentsRowDeleted(Me, New AttachmentsRowChangeEvent(CType(e.Row,AttachmentsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AttachmentsRowDeleting(Me, New AttachmentsRowChangeEvent(CType(e.Row,AttachmentsRow), e.Action))
        End Sub
        Public Sub RemoveAttachmentsRow(ByVal row As AttachmentsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AttachmentsRow
        Public Function IsAttachCntNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.AttachCntColumn)
        End Function
        Public Sub SetAttachCntNull()
            Me(Me.tableAttachments.AttachCntColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [PONum]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAttachments.PONumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PONum' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.PONumColumn) = value
            End Set
        End Property
        Public Function IsPONumNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.PONumColumn)
        End Function
        Public Sub SetPONumNull()
            Me(Me.tableAttachments.PONumColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Module]() As String
            Get
                If Me.IsModuleNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableAttachments.ModuleColumn),String)
                End If
            End Get
            Set
                Me(Me.tableAttachments.ModuleColumn) = value
            End Set
        End Property
        Public Function IsModuleNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.ModuleColumn)
        End Function
        Public Sub SetModuleNull()
            Me(Me.tableAttachments.ModuleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Link]() As String
            Get
                If Me.IsLinkNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableAttachments.LinkColumn),String)
                End If
            End Get
            Set
                Me(Me.tableAttachments.LinkColumn) = value
            End Set
        End Property
        Public Function IsLinkNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.LinkColumn)
        End Function
        Public Sub SetLinkNull()
            Me(Me.tableAttachments.LinkColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [AttachID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAttachments.AttachIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachID' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.AttachIDColumn) = value
            End Set
        End Property
        Public Function IsAttachIDNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.AttachIDColumn)
        End Function
        Public Sub SetAttachIDNull()
            Me(Me.tableAttachments.AttachIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub AttachmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As AttachmentsRowChangeEvent)

    Public Class AttachmentsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As AttachmentsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As AttachmentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As AttachmentsRow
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

    Partial Public Class ContactsDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "Contacts"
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
        Public ReadOnly Property ContactCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactCnt
            End Get
        End Property
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        Public ReadOnly Property FirstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirst
            End Get
        End Property
        Public ReadOnly Property LastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast
            End Get
        End Property
        Public ReadOnly Property ContactTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactTitle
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
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
            End Get
        End Property
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        Public ReadOnly Property BusinessPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessPhone
            End Get
        End Property
        Public ReadOnly Property ExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtension
            End Get
        End Property
        Public ReadOnly Property FaxNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxNumber
            End Get
        End Property
        Public ReadOnly Property MobilePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobilePhone
            End Get
        End Property
        Public ReadOnly Property VoiceMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoiceMail
            End Get
        End Property
        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property
        Public ReadOnly Property MemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemo
            End Get
        End Property
        Public ReadOnly Property ContactTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactType
            End Get
        End Property
        Public ReadOnly Property TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp
            End Get
        End Property
        Public ReadOnly Property EditorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditor
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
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
    End Class

    Partial Public Class ContactsRow
        Public Function IsContactCntNull() As Boolean
            Return Me.IsNull(Me.tableContacts.ContactCntColumn)
        End Function
        Public Sub SetContactCntNull()
            Me(Me.tableContacts.ContactCntColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableContacts.ReferenceColumn)
        End Function
        Public Sub SetReferenceNull()
            Me(Me.tableContacts.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompanyNull() As Boolean
            Return Me.IsNull(Me.tableContacts.CompanyColumn)
        End Function
        Public Sub SetCompanyNull()
            Me(Me.tableContacts.CompanyColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsFirstNull() As Boolean
            Return Me.IsNull(Me.tableContacts.FirstColumn)
        End Function
        Public Sub SetFirstNull()
            Me(Me.tableContacts.FirstColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLastNull() As Boolean
            Return Me.IsNull(Me.tableContacts.LastColumn)
        End Function
        Public Sub SetLastNull()
            Me(Me.tableContacts.LastColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactTitleNull() As Boolean
            Return Me.IsNull(Me.tableContacts.ContactTitleColumn)
        End Function
        Public Sub SetContactTitleNull()
            Me(Me.tableContacts.ContactTitleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableContacts.Address1Column)
        End Function
        Public Sub SetAddress1Null()
            Me(Me.tableContacts.Address1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableContacts.Address2Column)
        End Function
        Public Sub SetAddress2Null()
            Me(Me.tableContacts.Address2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableContacts.CityColumn)
        End Function
        Public Sub SetCityNull()
            Me(Me.tableContacts.CityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableContacts.StateColumn)
        End Function
        Public Sub SetStateNull()
            Me(Me.tableContacts.StateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableContacts.CountryColumn)
        End Function
        Public Sub SetCountryNull()
            Me(Me.tableContacts.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsZipNull() As Boolean
            Return Me.IsNull(Me.tableContacts.ZipColumn)
        End Function
        Public Sub SetZipNull()
            Me(Me.tableContacts.ZipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tableContacts.AccountColumn)
        End Function
        Public Sub SetAccountNull()
            Me(Me.tableContacts.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBusinessPhoneNull() As Boolean
            Return Me.IsNull(Me.tableContacts.BusinessPhoneColumn)
        End Function
        Public Sub SetBusinessPhoneNull()
            Me(Me.tableContacts.BusinessPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsExtensionNull() As Boolean
            Return Me.IsNull(Me.tableContacts.ExtensionColumn)
        End Function
        Public Sub SetExtensionNull()
            Me(Me.tableContacts.ExtensionColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsFaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableContacts.FaxNumberColumn)
        End Function
        Public Sub SetFaxNumberNull()
            Me(Me.tableContacts.FaxNumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsMobilePhoneNull() As Boolean
            Return Me.IsNull(Me.tableContacts.MobilePhoneColumn)
        End Function
        Public Sub SetMobilePhoneNull()
            Me(Me.tableContacts.MobilePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsVoiceMailNull() As Boolean
            Return Me.IsNull(Me.tableContacts.VoiceMailColumn)
        End Function
        Public Sub SetVoiceMailNull()
            Me(Me.tableContacts.VoiceMailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tableContacts.ContactEmailColumn)
        End Function
        Public Sub SetContactEmailNull()
            Me(Me.tableContacts.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsMemoNull() As Boolean
            Return Me.IsNull(Me.tableContacts.MemoColumn)
        End Function
        Public Sub SetMemoNull()
            Me(Me.tableContacts.MemoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactTypeNull() As Boolean
            Return Me.IsNull(Me.tableContacts.ContactTypeColumn)
        End Function
        Public Sub SetContactTypeNull()
            Me(Me.tableContacts.ContactTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTempNull() As Boolean
            Return Me.IsNull(Me.tableContacts.TempColumn)
        End Function
        Public Sub SetTempNull()
            Me(Me.tableContacts.TempColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEditorNull() As Boolean
            Return Me.IsNull(Me.tableContacts.EditorColumn)
        End Function
        Public Sub SetEditorNull()
            Me(Me.tableContacts.EditorColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableContacts.DescriptionColumn)
        End Function
        Public Sub SetDescriptionNull()
            Me(Me.tableContacts.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAltNameNull() As Boolean
            Return Me.IsNull(Me.tableContacts.AltNameColumn)
        End Function
        Public Sub SetAltNameNull()
            Me(Me.tableContacts.AltNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAltTitleNull() As Boolean
            Return Me.IsNull(Me.tableContacts.AltTitleColumn)
        End Function
        Public Sub SetAltTitleNull()
            Me(Me.tableContacts.AltTitleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAltPhoneNull() As Boolean
            Return Me.IsNull(Me.tableContacts.AltPhoneColumn)
        End Function
        Public Sub SetAltPhoneNull()
            Me(Me.tableContacts.AltPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAltEmailNull() As Boolean
            Return Me.IsNull(Me.tableContacts.AltEmailColumn)
        End Function
        Public Sub SetAltEmailNull()
            Me(Me.tableContacts.AltEmailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser1Null() As Boolean
            Return Me.IsNull(Me.tableContacts.User1Column)
        End Function
        Public Sub SetUser1Null()
            Me(Me.tableContacts.User1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser2Null() As Boolean
            Return Me.IsNull(Me.tableContacts.User2Column)
        End Function
        Public Sub SetUser2Null()
            Me(Me.tableContacts.User2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser3Null() As Boolean
            Return Me.IsNull(Me.tableContacts.User3Column)
        End Function
        Public Sub SetUser3Null()
            Me(Me.tableContacts.User3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser4Null() As Boolean
            Return Me.IsNull(Me.tableContacts.User4Column)
        End Function
        Public Sub SetUser4Null()
            Me(Me.tableContacts.User4Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser5Null() As Boolean
            Return Me.IsNull(Me.tableContacts.User5Column)
        End Function
        Public Sub SetUser5Null()
            Me(Me.tableContacts.User5Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser6Null() As Boolean
            Return Me.IsNull(Me.tableContacts.User6Column)
        End Function
        Public Sub SetUser6Null()
            Me(Me.tableContacts.User6Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWebSiteNull() As Boolean
            Return Me.IsNull(Me.tableContacts.WebSiteColumn)
        End Function
        Public Sub SetWebSiteNull()
            Me(Me.tableContacts.WebSiteColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsInActiveNull() As Boolean
            Return Me.IsNull(Me.tableContacts.InActiveColumn)
        End Function
        Public Sub SetInActiveNull()
            Me(Me.tableContacts.InActiveColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDateEstablishedNull() As Boolean
            Return Me.IsNull(Me.tableContacts.DateEstablishedColumn)
        End Function
        Public Sub SetDateEstablishedNull()
            Me(Me.tableContacts.DateEstablishedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactNameNull() As Boolean
            Return Me.IsNull(Me.tableContacts.ContactNameColumn)
        End Function
        Public Sub SetContactNameNull()
            Me(Me.tableContacts.ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBillCompanyNull() As Boolean
            Return Me.IsNull(Me.tableContacts.BillCompanyColumn)
        End Function
        Public Sub SetBillCompanyNull()
            Me(Me.tableContacts.BillCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [BillPostal]() As String
            Get
                If Me.IsBillPostalNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableContacts.BillPostalColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContacts.BillPostalColumn) = value
            End Set
        End Property
        Public Property [BillCountry]() As String
            Get
                If Me.IsBillCountryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableContacts.BillCountryColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContacts.BillCountryColumn) = value
            End Set
        End Property
        Public Property [User7]() As String
            Get
                If Me.IsUser7Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableContacts.User7Column),String)
                End If
            End Get
            Set
                Me(Me.tableContacts.User7Column) = value
            End Set
        End Property
        Public Property [User8]() As String
            Get
                If Me.IsUser8Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableContacts.User8Column),String)
                End If
            End Get
            Set
                Me(Me.tableContacts.User8Column) = value
            End Set
        End Property
        Public Property [Rating]() As String
            Get
                If Me.IsRatingNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableContacts.RatingColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContacts.RatingColumn) = value
            End Set
        End Property
        Public Property [RatingNotes]() As String
            Get
                If Me.IsRatingNotesNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableContacts.RatingNotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContacts.RatingNotesColumn) = value
            End Set
        End Property
        Public Property [Classification]() As String
            Get
                If Me.IsClassificationNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableContacts.ClassificationColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContacts.ClassificationColumn) = value
            End Set
        End Property
        Public Property [Notes]() As String
            Get
                If Me.IsNotesNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableContacts.NotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableContacts.NotesColumn) = value
            End Set
        End Property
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
        <Global.System.ComponentModel.Browsable(false)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployeesRow
            Get
                Return CType(Me.Rows(index),EmployeesRow)
            End Get
        End Property
        Public Event EmployeesRowChanging As EmployeesRowChangeEventHandler
        Public Event EmployeesRowChanged As EmployeesRowChangeEventHandler
        Public Event EmployeesRowDeleting As EmployeesRowChangeEventHandler
        Public Event EmployeesRowDeleted As EmployeesRowChangeEventHandler
        Public Overloads Sub AddEmployeesRow(ByVal row As EmployeesRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByEmployID(ByVal EmployID As Integer) As EmployeesRow
            Return CType(Me.Rows.Find(New Object() {EmployID}),EmployeesRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeesDataTable = CType(MyBase.Clone,EmployeesDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeesDataTable()
        End Function
    End Class

    Partial Public Class EmployeesRow
        Public Function IsEmployIDNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.EmployIDColumn)
        End Function
        Public Sub SetEmployIDNull()
            Me(Me.tableEmployees.EmployIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.NameColumn)
        End Function
        Public Sub SetNameNull()
            Me(Me.tableEmployees.NameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.TitleColumn)
        End Function
        Public Sub SetTitleNull()
            Me(Me.tableEmployees.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsHomePhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.HomePhoneColumn)
        End Function
        Public Sub SetHomePhoneNull()
            Me(Me.tableEmployees.HomePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsMobilePhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.MobilePhoneColumn)
        End Function
        Public Sub SetMobilePhoneNull()
            Me(Me.tableEmployees.MobilePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCellPhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.CellPhoneColumn)
        End Function
        Public Sub SetCellPhoneNull()
            Me(Me.tableEmployees.CellPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.Address1Column)
        End Function
        Public Sub SetAddress1Null()
            Me(Me.tableEmployees.Address1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.Address2Column)
        End Function
        Public Sub SetAddress2Null()
            Me(Me.tableEmployees.Address2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.CityColumn)
        End Function
        Public Sub SetCityNull()
            Me(Me.tableEmployees.CityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.StateColumn)
        End Function
        Public Sub SetStateNull()
            Me(Me.tableEmployees.StateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsZipCodeNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.ZipCodeColumn)
        End Function
        Public Sub SetZipCodeNull()
            Me(Me.tableEmployees.ZipCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEmgContactNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.EmgContactColumn)
        End Function
        Public Sub SetEmgContactNull()
            Me(Me.tableEmployees.EmgContactColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEmgPhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.EmgPhoneColumn)
        End Function
        Public Sub SetEmgPhoneNull()
            Me(Me.tableEmployees.EmgPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsMTypeNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.MTypeColumn)
        End Function
        Public Sub SetMTypeNull()
            Me(Me.tableEmployees.MTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.NotesColumn)
        End Function
        Public Sub SetNotesNull()
            Me(Me.tableEmployees.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.PictureColumn)
        End Function
        Public Sub SetPictureNull()
            Me(Me.tableEmployees.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.ReferenceColumn)
        End Function
        Public Sub SetReferenceNull()
            Me(Me.tableEmployees.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsHireDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.HireDateColumn)
        End Function
        Public Sub SetHireDateNull()
            Me(Me.tableEmployees.HireDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.StatusColumn)
        End Function
        Public Sub SetStatusNull()
            Me(Me.tableEmployees.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEmgRelationNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.EmgRelationColumn)
        End Function
        Public Sub SetEmgRelationNull()
            Me(Me.tableEmployees.EmgRelationColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCrewNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.CrewColumn)
        End Function
        Public Sub SetCrewNull()
            Me(Me.tableEmployees.CrewColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPayRateNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.PayRateColumn)
        End Function
        Public Sub SetPayRateNull()
            Me(Me.tableEmployees.PayRateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDOBNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.DOBColumn)
        End Function
        Public Sub SetDOBNull()
            Me(Me.tableEmployees.DOBColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSSNoNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.SSNoColumn)
        End Function
        Public Sub SetSSNoNull()
            Me(Me.tableEmployees.SSNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.SexColumn)
        End Function
        Public Sub SetSexNull()
            Me(Me.tableEmployees.SexColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsMaritalStatusNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.MaritalStatusColumn)
        End Function
        Public Sub SetMaritalStatusNull()
            Me(Me.tableEmployees.MaritalStatusColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser1Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.User1Column)
        End Function
        Public Sub SetUser1Null()
            Me(Me.tableEmployees.User1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser2Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.User2Column)
        End Function
        Public Sub SetUser2Null()
            Me(Me.tableEmployees.User2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser3Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.User3Column)
        End Function
        Public Sub SetUser3Null()
            Me(Me.tableEmployees.User3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser4Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.User4Column)
        End Function
        Public Sub SetUser4Null()
            Me(Me.tableEmployees.User4Column) = Global.System.Convert.DBNull
        End Sub
        Public Property [User5]() As String
            Get
                If Me.IsUser5Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.User5Column),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.User5Column) = value
            End Set
        End Property
        Public Function IsUser5Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.User5Column)
        End Function
        Public Sub SetUser5Null()
            Me(Me.tableEmployees.User5Column) = Global.System.Convert.DBNull
        End Sub
        Public Property [User6]() As String
            Get
                If Me.IsUser6Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.User6Column),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.User6Column) = value
            End Set
        End Property
        Public Function IsUser6Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.User6Column)
        End Function
        Public Sub SetUser6Null()
            Me(Me.tableEmployees.User6Column) = Global.System.Convert.DBNull
        End Sub
        Public Property [User7]() As String
            Get
                If Me.IsUser7Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.User7Column),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.User7Column) = value
            End Set
        End Property
        Public Function IsUser7Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.User7Column)
        End Function
        Public Sub SetUser7Null()
            Me(Me.tableEmployees.User7Column) = Global.System.Convert.DBNull
        End Sub
        Public Property [User8]() As String
            Get
                If Me.IsUser8Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.User8Column),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.User8Column) = value
            End Set
        End Property
        Public Function IsUser8Null() As Boolean
            Return Me.IsNull(Me.tableEmployees.User8Column)
        End Function
        Public Sub SetUser8Null()
            Me(Me.tableEmployees.User8Column) = Global.System.Convert.DBNull
        End Sub
        Public Property [JobTitle]() As String
            Get
                If Me.IsJobTitleNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.JobTitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.JobTitleColumn) = value
            End Set
        End Property
        Public Function IsJobTitleNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.JobTitleColumn)
        End Function
        Public Sub SetJobTitleNull()
            Me(Me.tableEmployees.JobTitleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Charges]() As String
            Get
                If Me.IsChargesNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.ChargesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.ChargesColumn) = value
            End Set
        End Property
        Public Function IsChargesNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.ChargesColumn)
        End Function
        Public Sub SetChargesNull()
            Me(Me.tableEmployees.ChargesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [EMail]() As String
            Get
                If Me.IsEMailNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.EMailColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.EMailColumn) = value
            End Set
        End Property
        Public Function IsEMailNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.EMailColumn)
        End Function
        Public Sub SetEMailNull()
            Me(Me.tableEmployees.EMailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Inactive]() As Short
            Get
                Try
                    Return CType(Me(Me.tableEmployees.InactiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployees.InactiveColumn) = value
            End Set
        End Property
        Public Function IsInactiveNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.InactiveColumn)
        End Function
        Public Sub SetInactiveNull()
            Me(Me.tableEmployees.InactiveColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Resume]() As Short
            Get
                Try
                    Return CType(Me(Me.tableEmployees.ResumeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resume' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployees.ResumeColumn) = value
            End Set
        End Property
        Public Function IsResumeNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.ResumeColumn)
        End Function
        Public Sub SetResumeNull()
            Me(Me.tableEmployees.ResumeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Rehire]() As Short
            Get
                Try
                    Return CType(Me(Me.tableEmployees.RehireColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rehire' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployees.RehireColumn) = value
            End Set
        End Property
        Public Function IsRehireNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.RehireColumn)
        End Function
        Public Sub SetRehireNull()
            Me(Me.tableEmployees.RehireColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [TermDate]() As String
            Get
                If Me.IsTermDateNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.TermDateColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.TermDateColumn) = value
            End Set
        End Property
        Public Function IsTermDateNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.TermDateColumn)
        End Function
        Public Sub SetTermDateNull()
            Me(Me.tableEmployees.TermDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [ReasonLeaving]() As String
            Get
                If Me.IsReasonLeavingNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.ReasonLeavingColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.ReasonLeavingColumn) = value
            End Set
        End Property
        Public Function IsReasonLeavingNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.ReasonLeavingColumn)
        End Function
        Public Sub SetReasonLeavingNull()
            Me(Me.tableEmployees.ReasonLeavingColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Security]() As String
            Get
                If Me.IsSecurityNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.SecurityColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.SecurityColumn) = value
            End Set
        End Property
        Public Function IsSecurityNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.SecurityColumn)
        End Function
        Public Sub SetSecurityNull()
            Me(Me.tableEmployees.SecurityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [OfficePhone]() As String
            Get
                If Me.IsOfficePhoneNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.OfficePhoneColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.OfficePhoneColumn) = value
            End Set
        End Property
        Public Function IsOfficePhoneNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.OfficePhoneColumn)
        End Function
        Public Sub SetOfficePhoneNull()
            Me(Me.tableEmployees.OfficePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [OfficeExt]() As String
            Get
                If Me.IsOfficeExtNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.OfficeExtColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.OfficeExtColumn) = value
            End Set
        End Property
        Public Function IsOfficeExtNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.OfficeExtColumn)
        End Function
        Public Sub SetOfficeExtNull()
            Me(Me.tableEmployees.OfficeExtColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [IsMechanic]() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableEmployees.IsMechanicColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMechanic' in table 'Employees' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEmployees.IsMechanicColumn) = value
            End Set
        End Property
        Public Function IsIsMechanicNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.IsMechanicColumn)
        End Function
        Public Sub SetIsMechanicNull()
            Me(Me.tableEmployees.IsMechanicColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Country]() As String
            Get
                If Me.IsCountryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.CountryColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.CountryColumn) = value
            End Set
        End Property
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.CountryColumn)
        End Function
        Public Sub SetCountryNull()
            Me(Me.tableEmployees.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [ReportsTo]() As String
            Get
                If Me.IsReportsToNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEmployees.ReportsToColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEmployees.ReportsToColumn) = value
            End Set
        End Property
        Public Function IsReportsToNull() As Boolean
            Return Me.IsNull(Me.tableEmployees.ReportsToColumn)
        End Function
        Public Sub SetReportsToNull()
            Me(Me.tableEmployees.ReportsToColumn) = Global.System.Convert.DBNull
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

    Partial Public Class EquipLogRow
        Inherits Global.System.Data.DataRow
        Private tableEquipLog As EquipLogDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEquipLog = CType(Me.Table,EquipLogDataTable)
        End Sub
        Public Property [EquipCnt]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEquipLog.EquipCntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipCnt' in table 'EquipLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipLog.EquipCntColumn) = value
            End Set
        End Property
        Public Function IsEquipCntNull() As Boolean
            Return Me.IsNull(Me.tableEquipLog.EquipCntColumn)
        End Function
        Public Sub SetEquipCntNull()
            Me(Me.tableEquipLog.EquipCntColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Entry]() As String
            Get
                If Me.IsEntryNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEquipLog.EntryColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEquipLog.EntryColumn) = value
            End Set
        End Property
        Public Function IsEntryNull() As Boolean
            Return Me.IsNull(Me.tableEquipLog.EntryColumn)
        End Function
        Public Sub SetEntryNull()
            Me(Me.tableEquipLog.EntryColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Details]() As String
            Get
                If Me.IsDetailsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEquipLog.DetailsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEquipLog.DetailsColumn) = value
            End Set
        End Property
        Public Function IsDetailsNull() As Boolean
            Return Me.IsNull(Me.tableEquipLog.DetailsColumn)
        End Function
        Public Sub SetDetailsNull()
            Me(Me.tableEquipLog.DetailsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [LogID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEquipLog.LogIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogID' in table 'EquipLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipLog.LogIDColumn) = value
            End Set
        End Property
        Public Function IsLogIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipLog.LogIDColumn)
        End Function
        Public Sub SetLogIDNull()
            Me(Me.tableEquipLog.LogIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [LogType]() As String
            Get
                If Me.IsLogTypeNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEquipLog.LogTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEquipLog.LogTypeColumn) = value
            End Set
        End Property
        Public Function IsLogTypeNull() As Boolean
            Return Me.IsNull(Me.tableEquipLog.LogTypeColumn)
        End Function
        Public Sub SetLogTypeNull()
            Me(Me.tableEquipLog.LogTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [ParentID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEquipLog.ParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentID' in table 'EquipLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipLog.ParentIDColumn) = value
            End Set
        End Property
        Public Function IsParentIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipLog.ParentIDColumn)
        End Function
        Public Sub SetParentIDNull()
            Me(Me.tableEquipLog.ParentIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [LogDate]() As Date
            Get
                Try
                    Return CType(Me(Me.tableEquipLog.LogDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogDate' in table 'EquipLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipLog.LogDateColumn) = value
            End Set
        End Property
        Public Function IsLogDateNull() As Boolean
            Return Me.IsNull(Me.tableEquipLog.LogDateColumn)
        End Function
        Public Sub SetLogDateNull()
            Me(Me.tableEquipLog.LogDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub EquipLogRowChangeEventHandler(ByVal sender As Object, ByVal e As EquipLogRowChangeEvent)

    Public Class EquipLogRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As EquipLogRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As EquipLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As EquipLogRow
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

    Partial Public Class EquipmentDataTable
        Private columnAppraisalType As Global.System.Data.DataColumn
        Private columnBuyVendorUID As Global.System.Data.DataColumn
        Private columnParentUID As Global.System.Data.DataColumn
        Public ReadOnly Property AppraisalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppraisalType
            End Get
        End Property
        Public ReadOnly Property BuyVendorUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyVendorUID
            End Get
        End Property
        Public ReadOnly Property ParentUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentUID
            End Get
        End Property
        Private Sub InitClass()
            Me.columnEquipID = New Global.System.Data.DataColumn("EquipID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipID)
            Me.columnDateSold = New Global.System.Data.DataColumn("DateSold", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSold)
            Me.columnSalesPrice = New Global.System.Data.DataColumn("SalesPrice", GetType(Global.System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesPrice)
            Me.columnIsVehicle = New Global.System.Data.DataColumn("IsVehicle", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsVehicle)
            Me.columnPlateNo = New Global.System.Data.DataColumn("PlateNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlateNo)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnAttach1 = New Global.System.Data.DataColumn("Attach1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttach1)
            Me.columnAttach2 = New Global.System.Data.DataColumn("Attach2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttach2)
            Me.columnAttach3 = New Global.System.Data.DataColumn("Attach3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttach3)
            Me.columnBarcodeText = New Global.System.Data.DataColumn("BarcodeText", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcodeText)
            Me.columnClassification = New Global.System.Data.DataColumn("Classification", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassification)
            Me.columnLeaseCompany = New Global.System.Data.DataColumn("LeaseCompany", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseCompany)
            Me.columnLeaseEnd = New Global.System.Data.DataColumn("LeaseEnd", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseEnd)
            Me.columnLeaseStart = New Global.System.Data.DataColumn("LeaseStart", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseStart)
            Me.columnLicRenewal = New Global.System.Data.DataColumn("LicRenewal", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicRenewal)
            Me.columnLicState = New Global.System.Data.DataColumn("LicState", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicState)
            Me.columnOwnership = New Global.System.Data.DataColumn("Ownership", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnership)
            Me.columnPropertyID = New Global.System.Data.DataColumn("PropertyID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyID)
            Me.columnUseMeter = New Global.System.Data.DataColumn("UseMeter", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseMeter)
            Me.columnUser1 = New Global.System.Data.DataColumn("User1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser1)
            Me.columnUser2 = New Global.System.Data.DataColumn("User2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser2)
            Me.columnUser3 = New Global.System.Data.DataColumn("User3", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser3)
            Me.columnUser4 = New Global.System.Data.DataColumn("User4", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser4)
            Me.columnUser5 = New Global.System.Data.DataColumn("User5", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser5)
            Me.columnUser6 = New Global.System.Data.DataColumn("User6", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser6)
            Me.columnUser7 = New Global.System.Data.DataColumn("User7", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser7)
            Me.columnUser8 = New Global.System.Data.DataColumn("User8", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser8)
            Me.columnVehicleNotes = New Global.System.Data.DataColumn("VehicleNotes", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleNotes)
            Me.columnWarrantyEnd = New Global.System.Data.DataColumn("WarrantyEnd", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarrantyEnd)
            Me.columnWarrantyStart = New Global.System.Data.DataColumn("WarrantyStart", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarrantyStart)
            Me.columnServiceDate = New Global.System.Data.DataColumn("ServiceDate", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceDate)
            Me.columnWarrantyInfo = New Global.System.Data.DataColumn("WarrantyInfo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarrantyInfo)
            Me.columnEquipPic = New Global.System.Data.DataColumn("EquipPic", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipPic)
            Me.columnClientCnt = New Global.System.Data.DataColumn("ClientCnt", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCnt)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnModelNo = New Global.System.Data.DataColumn("ModelNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelNo)
            Me.columnSerialNo = New Global.System.Data.DataColumn("SerialNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNo)
            Me.columnAssetNo = New Global.System.Data.DataColumn("AssetNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetNo)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnAppraisedValue = New Global.System.Data.DataColumn("AppraisedValue", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppraisedValue)
            Me.columnAppDate = New Global.System.Data.DataColumn("AppDate", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppDate)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnMeterType = New Global.System.Data.DataColumn("MeterType", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterType)
            Me.columnEquipType = New Global.System.Data.DataColumn("EquipType", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipType)
            Me.columnRoom = New Global.System.Data.DataColumn("Room", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoom)
            Me.columnSafetyInsID = New Global.System.Data.DataColumn("SafetyInsID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSafetyInsID)
            Me.columnSpecial = New Global.System.Data.DataColumn("Special", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial)
            Me.columnIsSub = New Global.System.Data.DataColumn("IsSub", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsSub)
            Me.columnParentName = New Global.System.Data.DataColumn("ParentName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentName)
            Me.columnParentCnt = New Global.System.Data.DataColumn("ParentCnt", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentCnt)
            Me.columnSelected = New Global.System.Data.DataColumn("Selected", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelected)
            Me.columnEmployID = New Global.System.Data.DataColumn("EmployID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployID)
            Me.columnVendorID = New Global.System.Data.DataColumn("VendorID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorID)
            Me.columnLicYear = New Global.System.Data.DataColumn("LicYear", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicYear)
            Me.columnLicenseNo = New Global.System.Data.DataColumn("LicenseNo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNo)
            Me.columnPropertyName = New Global.System.Data.DataColumn("PropertyName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyName)
            Me.columnLeaseID = New Global.System.Data.DataColumn("LeaseID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaseID)
            Me.columnGrpTitle = New Global.System.Data.DataColumn("GrpTitle", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrpTitle)
            Me.columnPurchaseType = New Global.System.Data.DataColumn("PurchaseType", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseType)
            Me.columnPurchaseCost = New Global.System.Data.DataColumn("PurchaseCost", GetType(Global.System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseCost)
            Me.columnBuyVendor = New Global.System.Data.DataColumn("BuyVendor", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyVendor)
            Me.columnBuyVendorID = New Global.System.Data.DataColumn("BuyVendorID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyVendorID)
            Me.columnPONumber = New Global.System.Data.DataColumn("PONumber", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONumber)
            Me.columnAppType = New Global.System.Data.DataColumn("AppType", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppType)
            Me.columnSalvageValue = New Global.System.Data.DataColumn("SalvageValue", GetType(Global.System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalvageValue)
            Me.columnLifeTime = New Global.System.Data.DataColumn("LifeTime", GetType(Global.System.Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLifeTime)
            Me.columnCurrentStatus = New Global.System.Data.DataColumn("CurrentStatus", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrentStatus)
            Me.columnMeterValue = New Global.System.Data.DataColumn("MeterValue", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterValue)
            Me.columnManufacturer = New Global.System.Data.DataColumn("Manufacturer", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManufacturer)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnInService = New Global.System.Data.DataColumn("InService", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInService)
            Me.columnAssignedTo = New Global.System.Data.DataColumn("AssignedTo", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssignedTo)
            Me.columnBuilding = New Global.System.Data.DataColumn("Building", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuilding)
            Me.columnVendorName = New Global.System.Data.DataColumn("VendorName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorName)
            Me.columnAppraisalType = New Global.System.Data.DataColumn("AppraisalType", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppraisalType)
            Me.columnBuyVendorUID = New Global.System.Data.DataColumn("BuyVendorUID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyVendorUID)
            Me.columnParentUID = New Global.System.Data.DataColumn("ParentUID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentUID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEquipID}, true))
            Me.columnEquipID.AutoIncrement = true
            Me.columnEquipID.AutoIncrementSeed = -1
            Me.columnEquipID.AutoIncrementStep = -1
            Me.columnEquipID.AllowDBNull = false
            Me.columnEquipID.Unique = true
        End Sub
        Public Function NewEquipmentRow() As EquipmentRow
            Return CType(Me.NewRow,EquipmentRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EquipmentRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EquipmentRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EquipmentRowChanged(Me, New EquipmentRowChangeEvent(CType(e.Row,EquipmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EquipmentRowChanging(Me, New EquipmentRowChangeEvent(CType(e.Row,EquipmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EquipmentRowDeleted(Me, New EquipmentRowChangeEvent(CType(e.Row,EquipmentRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EquipmentRowDeleting(Me, New EquipmentRowChangeEvent(CType(e.Row,EquipmentRow), e.Action))
        End Sub
        Public Sub RemoveEquipmentRow(ByVal row As EquipmentRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EquipmentRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEquipment = CType(Me.Table,EquipmentDataTable)
        End Sub
        Public Property [EquipID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEquipment.EquipIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipID' in table 'Equipment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipment.EquipIDColumn) = value
            End Set
        End Property
        Public Function IsEquipIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.EquipIDColumn)
        End Function
        Public Sub SetEquipIDNull()
            Me(Me.tableEquipment.EquipIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDateSoldNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.DateSoldColumn)
        End Function
        Public Sub SetDateSoldNull()
            Me(Me.tableEquipment.DateSoldColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSalesPriceNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.SalesPriceColumn)
        End Function
        Public Sub SetSalesPriceNull()
            Me(Me.tableEquipment.SalesPriceColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsIsVehicleNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.IsVehicleColumn)
        End Function
        Public Sub SetIsVehicleNull()
            Me(Me.tableEquipment.IsVehicleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPlateNoNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.PlateNoColumn)
        End Function
        Public Sub SetPlateNoNull()
            Me(Me.tableEquipment.PlateNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPurchaseDateNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.PurchaseDateColumn)
        End Function
        Public Sub SetPurchaseDateNull()
            Me(Me.tableEquipment.PurchaseDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.AccountColumn)
        End Function
        Public Sub SetAccountNull()
            Me(Me.tableEquipment.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAttach1Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.Attach1Column)
        End Function
        Public Sub SetAttach1Null()
            Me(Me.tableEquipment.Attach1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAttach2Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.Attach2Column)
        End Function
        Public Sub SetAttach2Null()
            Me(Me.tableEquipment.Attach2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAttach3Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.Attach3Column)
        End Function
        Public Sub SetAttach3Null()
            Me(Me.tableEquipment.Attach3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBarcodeTextNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.BarcodeTextColumn)
        End Function
        Public Sub SetBarcodeTextNull()
            Me(Me.tableEquipment.BarcodeTextColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsClassificationNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.ClassificationColumn)
        End Function
        Public Sub SetClassificationNull()
            Me(Me.tableEquipment.ClassificationColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLeaseCompanyNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.LeaseCompanyColumn)
        End Function
        Public Sub SetLeaseCompanyNull()
            Me(Me.tableEquipment.LeaseCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLeaseEndNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.LeaseEndColumn)
        End Function
        Public Sub SetLeaseEndNull()
            Me(Me.tableEquipment.LeaseEndColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLeaseStartNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.LeaseStartColumn)
        End Function
        Public Sub SetLeaseStartNull()
            Me(Me.tableEquipment.LeaseStartColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLicRenewalNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.LicRenewalColumn)
        End Function
        Public Sub SetLicRenewalNull()
            Me(Me.tableEquipment.LicRenewalColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLicStateNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.LicStateColumn)
        End Function
        Public Sub SetLicStateNull()
            Me(Me.tableEquipment.LicStateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsOwnershipNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.OwnershipColumn)
        End Function
        Public Sub SetOwnershipNull()
            Me(Me.tableEquipment.OwnershipColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPropertyIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.PropertyIDColumn)
        End Function
        Public Sub SetPropertyIDNull()
            Me(Me.tableEquipment.PropertyIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUseMeterNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.UseMeterColumn)
        End Function
        Public Sub SetUseMeterNull()
            Me(Me.tableEquipment.UseMeterColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser1Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.User1Column)
        End Function
        Public Sub SetUser1Null()
            Me(Me.tableEquipment.User1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser2Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.User2Column)
        End Function
        Public Sub SetUser2Null()
            Me(Me.tableEquipment.User2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser3Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.User3Column)
        End Function
        Public Sub SetUser3Null()
            Me(Me.tableEquipment.User3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser4Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.User4Column)
        End Function
        Public Sub SetUser4Null()
            Me(Me.tableEquipment.User4Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser5Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.User5Column)
        End Function
        Public Sub SetUser5Null()
            Me(Me.tableEquipment.User5Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser6Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.User6Column)
        End Function
        Public Sub SetUser6Null()
            Me(Me.tableEquipment.User6Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser7Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.User7Column)
        End Function
        Public Sub SetUser7Null()
            Me(Me.tableEquipment.User7Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser8Null() As Boolean
            Return Me.IsNull(Me.tableEquipment.User8Column)
        End Function
        Public Sub SetUser8Null()
            Me(Me.tableEquipment.User8Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsVehicleNotesNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.VehicleNotesColumn)
        End Function
        Public Sub SetVehicleNotesNull()
            Me(Me.tableEquipment.VehicleNotesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWarrantyEndNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.WarrantyEndColumn)
        End Function
        Public Sub SetWarrantyEndNull()
            Me(Me.tableEquipment.WarrantyEndColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWarrantyStartNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.WarrantyStartColumn)
        End Function
        Public Sub SetWarrantyStartNull()
            Me(Me.tableEquipment.WarrantyStartColumn) = Global.System.Convert.DBNull
        End Sub
        Public Sub SetClientCntNull()
            Me(Me.tableEquipment.ClientCntColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.NotesColumn)
        End Function
        Public Sub SetNotesNull()
            Me(Me.tableEquipment.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBarCodeNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.BarCodeColumn)
        End Function
        Public Sub SetBarCodeNull()
            Me(Me.tableEquipment.BarCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsModelNoNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.ModelNoColumn)
        End Function
        Public Sub SetModelNoNull()
            Me(Me.tableEquipment.ModelNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSerialNoNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.SerialNoColumn)
        End Function
        Public Sub SetSerialNoNull()
            Me(Me.tableEquipment.SerialNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAssetNoNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.AssetNoColumn)
        End Function
        Public Sub SetAssetNoNull()
            Me(Me.tableEquipment.AssetNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.ReferenceColumn)
        End Function
        Public Sub SetReferenceNull()
            Me(Me.tableEquipment.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.CostColumn)
        End Function
        Public Sub SetCostNull()
            Me(Me.tableEquipment.CostColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAppraisedValueNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.AppraisedValueColumn)
        End Function
        Public Sub SetAppraisedValueNull()
            Me(Me.tableEquipment.AppraisedValueColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAppDateNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.AppDateColumn)
        End Function
        Public Sub SetAppDateNull()
            Me(Me.tableEquipment.AppDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.PictureColumn)
        End Function
        Public Sub SetPictureNull()
            Me(Me.tableEquipment.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsMeterTypeNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.MeterTypeColumn)
        End Function
        Public Sub SetMeterTypeNull()
            Me(Me.tableEquipment.MeterTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEquipTypeNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.EquipTypeColumn)
        End Function
        Public Sub SetEquipTypeNull()
            Me(Me.tableEquipment.EquipTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsRoomNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.RoomColumn)
        End Function
        Public Sub SetRoomNull()
            Me(Me.tableEquipment.RoomColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSafetyInsIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.SafetyInsIDColumn)
        End Function
        Public Sub SetSafetyInsIDNull()
            Me(Me.tableEquipment.SafetyInsIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSpecialNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.SpecialColumn)
        End Function
        Public Sub SetSpecialNull()
            Me(Me.tableEquipment.SpecialColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsIsSubNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.IsSubColumn)
        End Function
        Public Sub SetIsSubNull()
            Me(Me.tableEquipment.IsSubColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsParentNameNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.ParentNameColumn)
        End Function
        Public Sub SetParentNameNull()
            Me(Me.tableEquipment.ParentNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsParentCntNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.ParentCntColumn)
        End Function
        Public Sub SetParentCntNull()
            Me(Me.tableEquipment.ParentCntColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSelectedNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.SelectedColumn)
        End Function
        Public Sub SetSelectedNull()
            Me(Me.tableEquipment.SelectedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEmployIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.EmployIDColumn)
        End Function
        Public Sub SetEmployIDNull()
            Me(Me.tableEquipment.EmployIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsVendorIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.VendorIDColumn)
        End Function
        Public Sub SetVendorIDNull()
            Me(Me.tableEquipment.VendorIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLicYearNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.LicYearColumn)
        End Function
        Public Sub SetLicYearNull()
            Me(Me.tableEquipment.LicYearColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLicenseNoNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.LicenseNoColumn)
        End Function
        Public Sub SetLicenseNoNull()
            Me(Me.tableEquipment.LicenseNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPropertyNameNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.PropertyNameColumn)
        End Function
        Public Sub SetPropertyNameNull()
            Me(Me.tableEquipment.PropertyNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLeaseIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.LeaseIDColumn)
        End Function
        Public Sub SetLeaseIDNull()
            Me(Me.tableEquipment.LeaseIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsGrpTitleNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.GrpTitleColumn)
        End Function
        Public Sub SetGrpTitleNull()
            Me(Me.tableEquipment.GrpTitleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPurchaseTypeNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.PurchaseTypeColumn)
        End Function
        Public Sub SetPurchaseTypeNull()
            Me(Me.tableEquipment.PurchaseTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPurchaseCostNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.PurchaseCostColumn)
        End Function
        Public Sub SetPurchaseCostNull()
            Me(Me.tableEquipment.PurchaseCostColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBuyVendorNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.BuyVendorColumn)
        End Function
        Public Sub SetBuyVendorNull()
            Me(Me.tableEquipment.BuyVendorColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBuyVendorIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.BuyVendorIDColumn)
        End Function
        Public Sub SetBuyVendorIDNull()
            Me(Me.tableEquipment.BuyVendorIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPONumberNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.PONumberColumn)
        End Function
        Public Sub SetPONumberNull()
            Me(Me.tableEquipment.PONumberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAppTypeNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.AppTypeColumn)
        End Function
        Public Sub SetAppTypeNull()
            Me(Me.tableEquipment.AppTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSalvageValueNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.SalvageValueColumn)
        End Function
        Public Sub SetSalvageValueNull()
            Me(Me.tableEquipment.SalvageValueColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLifeTimeNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.LifeTimeColumn)
        End Function
        Public Sub SetLifeTimeNull()
            Me(Me.tableEquipment.LifeTimeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCurrentStatusNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.CurrentStatusColumn)
        End Function
        Public Sub SetCurrentStatusNull()
            Me(Me.tableEquipment.CurrentStatusColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [MeterValue]() As Double
            Get
                Try
                    Return CType(Me(Me.tableEquipment.MeterValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterValue' in table 'Equipment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipment.MeterValueColumn) = value
            End Set
        End Property
        Public Property [Manufacturer]() As String
            Get
                If Me.IsManufacturerNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEquipment.ManufacturerColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEquipment.ManufacturerColumn) = value
            End Set
        End Property
        Public Property [Description]() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEquipment.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEquipment.DescriptionColumn) = value
            End Set
        End Property
        Public Property [Location]() As String
            Get
                If Me.IsLocationNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEquipment.LocationColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEquipment.LocationColumn) = value
            End Set
        End Property
        Public Property [InService]() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableEquipment.InServiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InService' in table 'Equipment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipment.InServiceColumn) = value
            End Set
        End Property
        Public Property [AssignedTo]() As String
            Get
                If Me.IsAssignedToNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEquipment.AssignedToColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEquipment.AssignedToColumn) = value
            End Set
        End Property
        Public Property [Building]() As String
            Get
                If Me.IsBuildingNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEquipment.BuildingColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEquipment.BuildingColumn) = value
            End Set
        End Property
        Public Property [VendorName]() As String
            Get
                If Me.IsVendorNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableEquipment.VendorNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableEquipment.VendorNameColumn) = value
            End Set
        End Property
        Public Property [AppraisalType]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEquipment.AppraisalTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppraisalType' in table 'Equipment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipment.AppraisalTypeColumn) = value
            End Set
        End Property
        Public Function IsAppraisalTypeNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.AppraisalTypeColumn)
        End Function
        Public Sub SetAppraisalTypeNull()
            Me(Me.tableEquipment.AppraisalTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [BuyVendorUID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEquipment.BuyVendorUIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BuyVendorUID' in table 'Equipment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipment.BuyVendorUIDColumn) = value
            End Set
        End Property
        Public Function IsBuyVendorUIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.BuyVendorUIDColumn)
        End Function
        Public Sub SetBuyVendorUIDNull()
            Me(Me.tableEquipment.BuyVendorUIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [ParentUID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableEquipment.ParentUIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentUID' in table 'Equipment' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEquipment.ParentUIDColumn) = value
            End Set
        End Property
        Public Function IsParentUIDNull() As Boolean
            Return Me.IsNull(Me.tableEquipment.ParentUIDColumn)
        End Function
        Public Sub SetParentUIDNull()
            Me(Me.tableEquipment.ParentUIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub EquipmentRowChangeEventHandler(ByVal sender As Object, ByVal e As EquipmentRowChangeEvent)

    Public Class EquipmentRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As EquipmentRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As EquipmentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As EquipmentRow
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

    Partial Public Class FuelUsageDataTable
        Inherits Global.System.Data.TypedTableBase(Of FuelUsageRow)
        Private columnAssetUID As Global.System.Data.DataColumn
        Private columnEquipID As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnDate As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "FuelUsage"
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
        Public ReadOnly Property AssetUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetUID
            End Get
        End Property
        Public ReadOnly Property EquipIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        <Global.System.ComponentModel.Browsable(false)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As FuelUsageRow
            Get
                Return CType(Me.Rows(index),FuelUsageRow)
            End Get
        End Property
        Public Event FuelUsageRowChanging As FuelUsageRowChangeEventHandler
        Public Event FuelUsageRowChanged As FuelUsageRowChangeEventHandler
        Public Event FuelUsageRowDeleting As FuelUsageRowChangeEventHandler
        Public Event FuelUsageRowDeleted As FuelUsageRowChangeEventHandler
        Public Overloads Sub AddFuelUsageRow(ByVal row As FuelUsageRow)
            Me.Rows.Add(row)
        End Sub
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FuelUsageDataTable = CType(MyBase.Clone,FuelUsageDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FuelUsageDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnAssetUID = MyBase.Columns("AssetUID")
            Me.columnEquipID = MyBase.Columns("EquipID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnDate = MyBase.Columns("Date")
        End Sub
        Private Sub InitClass()
            Me.columnAssetUID = New Global.System.Data.DataColumn("AssetUID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetUID)
            Me.columnEquipID = New Global.System.Data.DataColumn("EquipID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate)
        End Sub
        Public Function NewFuelUsageRow() As FuelUsageRow
            Return CType(Me.NewRow,FuelUsageRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FuelUsageRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FuelUsageRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FuelUsageRowChanged(Me, New FuelUsageRowChangeEvent(CType(e.Row,FuelUsageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FuelUsageRowChanging(Me, New FuelUsageRowChangeEvent(CType(e.Row,FuelUsageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FuelUsageRowDeleted(Me, New FuelUsageRowChangeEvent(CType(e.Row,FuelUsageRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FuelUsageRowDeleting(Me, New FuelUsageRowChangeEvent(CType(e.Row,FuelUsageRow), e.Action))
        End Sub
        Public Sub RemoveFuelUsageRow(ByVal row As FuelUsageRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FuelUsageRow
        Inherits Global.System.Data.DataRow
        Private tableFuelUsage As FuelUsageDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFuelUsage = CType(Me.Table,FuelUsageDataTable)
        End Sub
        Public Property [AssetUID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFuelUsage.AssetUIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetUID' in table 'FuelUsage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFuelUsage.AssetUIDColumn) = value
            End Set
        End Property
        Public Function IsAssetUIDNull() As Boolean
            Return Me.IsNull(Me.tableFuelUsage.AssetUIDColumn)
        End Function
        Public Sub SetAssetUIDNull()
            Me(Me.tableFuelUsage.AssetUIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [EquipID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableFuelUsage.EquipIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipID' in table 'FuelUsage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFuelUsage.EquipIDColumn) = value
            End Set
        End Property
        Public Function IsEquipIDNull() As Boolean
            Return Me.IsNull(Me.tableFuelUsage.EquipIDColumn)
        End Function
        Public Sub SetEquipIDNull()
            Me(Me.tableFuelUsage.EquipIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Description]() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableFuelUsage.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFuelUsage.DescriptionColumn) = value
            End Set
        End Property
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableFuelUsage.DescriptionColumn)
        End Function
        Public Sub SetDescriptionNull()
            Me(Me.tableFuelUsage.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Date]() As Date
            Get
                Try
                    Return CType(Me(Me.tableFuelUsage.DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'FuelUsage' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFuelUsage.DateColumn) = value
            End Set
        End Property
        Public Function IsDateNull() As Boolean
            Return Me.IsNull(Me.tableFuelUsage.DateColumn)
        End Function
        Public Sub SetDateNull()
            Me(Me.tableFuelUsage.DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub FuelUsageRowChangeEventHandler(ByVal sender As Object, ByVal e As FuelUsageRowChangeEvent)

    Public Class FuelUsageRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As FuelUsageRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As FuelUsageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As FuelUsageRow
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

    Partial Public Class InventoryDataTable
        Private columnPartCnt As Global.System.Data.DataColumn
        Private columnEquipmentID As Global.System.Data.DataColumn
        Private columnReference As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnManufacturer As Global.System.Data.DataColumn
        Private columnPartNo As Global.System.Data.DataColumn
        Private columnSpecs As Global.System.Data.DataColumn
        Private columnVendor As Global.System.Data.DataColumn
        Private columnStorageLocation As Global.System.Data.DataColumn
        Private columnEquipmentName As Global.System.Data.DataColumn
        Private columnUnitPrice As Global.System.Data.DataColumn
        Private columnMinLevel As Global.System.Data.DataColumn
        Private columnMaxLevel As Global.System.Data.DataColumn
        Private columnVendorID As Global.System.Data.DataColumn
        Private columnReorder As Global.System.Data.DataColumn
        Private columnUnitType As Global.System.Data.DataColumn
        Private columnTemp As Global.System.Data.DataColumn
        Private columnInStockQty As Global.System.Data.DataColumn
        Private columnNotes As Global.System.Data.DataColumn
        Private columnItemUnit As Global.System.Data.DataColumn
        Private columnLastPurchase As Global.System.Data.DataColumn
        Private columnPicture As Global.System.Data.DataColumn
        Private columnLastActivity As Global.System.Data.DataColumn
        Private columnActivityType As Global.System.Data.DataColumn
        Private columnClassification As Global.System.Data.DataColumn
        Private columnAccount As Global.System.Data.DataColumn
        Private columnSellPrice As Global.System.Data.DataColumn
        Private columnOnOrder As Global.System.Data.DataColumn
        Private columnAttach1 As Global.System.Data.DataColumn
        Private columnAttach2 As Global.System.Data.DataColumn
        Private columnSelected As Global.System.Data.DataColumn
        Private columnDiscontinue As Global.System.Data.DataColumn
        Private columnLocation As Global.System.Data.DataColumn
        Private columnStorageAisle As Global.System.Data.DataColumn
        Private columnStorageBin As Global.System.Data.DataColumn
        Private columnUses As Global.System.Data.DataColumn
        Private columnGrpTitle As Global.System.Data.DataColumn
        Private columnBarcode As Global.System.Data.DataColumn
        Private columnBarcodeText As Global.System.Data.DataColumn
        Private columnUser1 As Global.System.Data.DataColumn
        Private columnUser2 As Global.System.Data.DataColumn
        Private columnUser3 As Global.System.Data.DataColumn
        Private columnUser4 As Global.System.Data.DataColumn
        Private columnUser5 As Global.System.Data.DataColumn
        Private columnUser6 As Global.System.Data.DataColumn
        Private columnUser7 As Global.System.Data.DataColumn
        Private columnTitle1 As Global.System.Data.DataColumn
        Private columnTitle2 As Global.System.Data.DataColumn
        Private columnTitle3 As Global.System.Data.DataColumn
        Private columnTitle4 As Global.System.Data.DataColumn
        Private columnTitle5 As Global.System.Data.DataColumn
        Private columnTitle6 As Global.System.Data.DataColumn
        Private columnTitle7 As Global.System.Data.DataColumn
        Private columnTitle8 As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "Inventory"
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
        Public ReadOnly Property PartCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCnt
            End Get
        End Property
        Public ReadOnly Property EquipmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentID
            End Get
        End Property
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        Public ReadOnly Property ManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManufacturer
            End Get
        End Property
        Public ReadOnly Property PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartNo
            End Get
        End Property
        Public ReadOnly Property SpecsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecs
            End Get
        End Property
        Public ReadOnly Property VendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendor
            End Get
        End Property
        Public ReadOnly Property StorageLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorageLocation
            End Get
        End Property
        Public ReadOnly Property EquipmentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentName
            End Get
        End Property
        Public ReadOnly Property UnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitPrice
            End Get
        End Property
        Public ReadOnly Property MinLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinLevel
            End Get
        End Property
        Public ReadOnly Property MaxLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxLevel
            End Get
        End Property
        Public ReadOnly Property VendorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorID
            End Get
        End Property
        Public ReadOnly Property ReorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReorder
            End Get
        End Property
        Public ReadOnly Property UnitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitType
            End Get
        End Property
        Public ReadOnly Property TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp
            End Get
        End Property
        Public ReadOnly Property InStockQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInStockQty
            End Get
        End Property
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        Public ReadOnly Property ItemUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemUnit
            End Get
        End Property
        Public ReadOnly Property LastPurchaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPurchase
            End Get
        End Property
        Public ReadOnly Property PictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture
            End Get
        End Property
        Public ReadOnly Property LastActivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastActivity
            End Get
        End Property
        Public ReadOnly Property ActivityTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivityType
            End Get
        End Property
        Public ReadOnly Property ClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassification
            End Get
        End Property
        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property
        Public ReadOnly Property SellPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellPrice
            End Get
        End Property
        Public ReadOnly Property OnOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnOrder
            End Get
        End Property
        Public ReadOnly Property Attach1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttach1
            End Get
        End Property
        Public ReadOnly Property Attach2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttach2
            End Get
        End Property
        Public ReadOnly Property SelectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelected
            End Get
        End Property
        Public ReadOnly Property DiscontinueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscontinue
            End Get
        End Property
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        Public ReadOnly Property StorageAisleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorageAisle
            End Get
        End Property
    End Class

    Partial Public Class InventoryRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInventory = CType(Me.Table,InventoryDataTable)
        End Sub
        Public Property [PartCnt]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInventory.PartCntColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCnt' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.PartCntColumn) = value
            End Set
        End Property
        Public Function IsPartCntNull() As Boolean
            Return Me.IsNull(Me.tableInventory.PartCntColumn)
        End Function
        Public Sub SetPartCntNull()
            Me(Me.tableInventory.PartCntColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [EquipmentID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableInventory.EquipmentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipmentID' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.EquipmentIDColumn) = value
            End Set
        End Property
        Public Function IsEquipmentIDNull() As Boolean
            Return Me.IsNull(Me.tableInventory.EquipmentIDColumn)
        End Function
        Public Sub SetEquipmentIDNull()
            Me(Me.tableInventory.EquipmentIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Reference]() As String
            Get
                If Me.IsReferenceNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInventory.ReferenceColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInventory.ReferenceColumn) = value
            End Set
        End Property
        Public Function IsReferenceNull() As Boolean
            Return Me.IsNull(Me.tableInventory.ReferenceColumn)
        End Function
        Public Sub SetReferenceNull()
            Me(Me.tableInventory.ReferenceColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Description]() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInventory.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInventory.DescriptionColumn) = value
            End Set
        End Property
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableInventory.DescriptionColumn)
        End Function
        Public Sub SetDescriptionNull()
            Me(Me.tableInventory.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Manufacturer]() As String
            Get
                If Me.IsManufacturerNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInventory.ManufacturerColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInventory.ManufacturerColumn) = value
            End Set
        End Property
        Public Function IsManufacturerNull() As Boolean
            Return Me.IsNull(Me.tableInventory.ManufacturerColumn)
        End Function
        Public Sub SetManufacturerNull()
            Me(Me.tableInventory.ManufacturerColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [PartNo]() As String
            Get
                If Me.IsPartNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInventory.PartNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInventory.PartNoColumn) = value
            End Set
        End Property
        Public Function IsPartNoNull() As Boolean
            Return Me.IsNull(Me.tableInventory.PartNoColumn)
        End Function
        Public Sub SetPartNoNull()
            Me(Me.tableInventory.PartNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Specs]() As String
            Get
                If Me.IsSpecsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInventory.SpecsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInventory.SpecsColumn) = value
            End Set
        End Property
        Public Function IsSpecsNull() As Boolean
            Return Me.IsNull(Me.tableInventory.SpecsColumn)
        End Function
        Public Sub SetSpecsNull()
            Me(Me.tableInventory.SpecsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Vendor]() As String
            Get
                If Me.IsVendorNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInventory.VendorColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInventory.VendorColumn) = value
            End Set
        End Property
        Public Function IsVendorNull() As Boolean
            Return Me.IsNull(Me.tableInventory.VendorColumn)
        End Function
        Public Sub SetVendorNull()
            Me(Me.tableInventory.VendorColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [StorageLocation]() As String
            Get
                If Me.IsStorageLocationNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInventory.StorageLocationColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInventory.StorageLocationColumn) = value
            End Set
        End Property
        Public Function IsStorageLocationNull() As Boolean
            Return Me.IsNull(Me.tableInventory.StorageLocationColumn)
        End Function
        Public Sub SetStorageLocationNull()
            Me(Me.tableInventory.StorageLocationColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [EquipmentName]() As String
            Get
                If Me.IsEquipmentNameNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInventory.EquipmentNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableInventory.EquipmentNameColumn) = value
            End Set
        End Property
        Public Function IsEquipmentNameNull() As Boolean
            Return Me.IsNull(Me.tableInventory.EquipmentNameColumn)
        End Function
        Public Sub SetEquipmentNameNull()
            Me(Me.tableInventory.EquipmentNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [UnitPrice]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableInventory.UnitPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.UnitPriceColumn) = value
            End Set
        End Property
        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tableInventory.UnitPriceColumn)
        End Function
        Public Sub SetUnitPriceNull()
            Me(Me.tableInventory.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [MinLevel]() As Short
            Get
                Try
                    Return CType(Me(Me.tableInventory.MinLevelColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinLevel' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.MinLevelColumn) = value
            End Set
        End Property
        Public Function IsMinLevelNull() As Boolean
            Return Me.IsNull(Me.tableInventory.MinLevelColumn)
        End Function
        Public Sub SetMinLevelNull()
            Me(Me.tableInventory.MinLevelColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsMaxLevelNull() As Boolean
            Return Me.IsNull(Me.tableInventory.MaxLevelColumn)
        End Function
        Public Sub SetMaxLevelNull()
            Me(Me.tableInventory.MaxLevelColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsVendorIDNull() As Boolean
            Return Me.IsNull(Me.tableInventory.VendorIDColumn)
        End Function
        Public Sub SetVendorIDNull()
            Me(Me.tableInventory.VendorIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsReorderNull() As Boolean
            Return Me.IsNull(Me.tableInventory.ReorderColumn)
        End Function
        Public Sub SetReorderNull()
            Me(Me.tableInventory.ReorderColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUnitTypeNull() As Boolean
            Return Me.IsNull(Me.tableInventory.UnitTypeColumn)
        End Function
        Public Sub SetUnitTypeNull()
            Me(Me.tableInventory.UnitTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTempNull() As Boolean
            Return Me.IsNull(Me.tableInventory.TempColumn)
        End Function
        Public Sub SetTempNull()
            Me(Me.tableInventory.TempColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsInStockQtyNull() As Boolean
            Return Me.IsNull(Me.tableInventory.InStockQtyColumn)
        End Function
        Public Sub SetInStockQtyNull()
            Me(Me.tableInventory.InStockQtyColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableInventory.NotesColumn)
        End Function
        Public Sub SetNotesNull()
            Me(Me.tableInventory.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsItemUnitNull() As Boolean
            Return Me.IsNull(Me.tableInventory.ItemUnitColumn)
        End Function
        Public Sub SetItemUnitNull()
            Me(Me.tableInventory.ItemUnitColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLastPurchaseNull() As Boolean
            Return Me.IsNull(Me.tableInventory.LastPurchaseColumn)
        End Function
        Public Sub SetLastPurchaseNull()
            Me(Me.tableInventory.LastPurchaseColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tableInventory.PictureColumn)
        End Function
        Public Sub SetPictureNull()
            Me(Me.tableInventory.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLastActivityNull() As Boolean
            Return Me.IsNull(Me.tableInventory.LastActivityColumn)
        End Function
        Public Sub SetLastActivityNull()
            Me(Me.tableInventory.LastActivityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsActivityTypeNull() As Boolean
            Return Me.IsNull(Me.tableInventory.ActivityTypeColumn)
        End Function
        Public Sub SetActivityTypeNull()
            Me(Me.tableInventory.ActivityTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsClassificationNull() As Boolean
            Return Me.IsNull(Me.tableInventory.ClassificationColumn)
        End Function
        Public Sub SetClassificationNull()
            Me(Me.tableInventory.ClassificationColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tableInventory.AccountColumn)
        End Function
        Public Sub SetAccountNull()
            Me(Me.tableInventory.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSellPriceNull() As Boolean
            Return Me.IsNull(Me.tableInventory.SellPriceColumn)
        End Function
        Public Sub SetSellPriceNull()
            Me(Me.tableInventory.SellPriceColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsOnOrderNull() As Boolean
            Return Me.IsNull(Me.tableInventory.OnOrderColumn)
        End Function
        Public Sub SetOnOrderNull()
            Me(Me.tableInventory.OnOrderColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAttach1Null() As Boolean
            Return Me.IsNull(Me.tableInventory.Attach1Column)
        End Function
        Public Sub SetAttach1Null()
            Me(Me.tableInventory.Attach1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAttach2Null() As Boolean
            Return Me.IsNull(Me.tableInventory.Attach2Column)
        End Function
        Public Sub SetAttach2Null()
            Me(Me.tableInventory.Attach2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSelectedNull() As Boolean
            Return Me.IsNull(Me.tableInventory.SelectedColumn)
        End Function
        Public Sub SetSelectedNull()
            Me(Me.tableInventory.SelectedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDiscontinueNull() As Boolean
            Return Me.IsNull(Me.tableInventory.DiscontinueColumn)
        End Function
        Public Sub SetDiscontinueNull()
            Me(Me.tableInventory.DiscontinueColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableInventory.LocationColumn)
        End Function
        Public Sub SetLocationNull()
            Me(Me.tableInventory.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsStorageAisleNull() As Boolean
            Return Me.IsNull(Me.tableInventory.StorageAisleColumn)
        End Function
        Public Sub SetStorageAisleNull()
            Me(Me.tableInventory.StorageAisleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsStorageBinNull() As Boolean
            Return Me.IsNull(Me.tableInventory.StorageBinColumn)
        End Function
        Public Sub SetStorageBinNull()
            Me(Me.tableInventory.StorageBinColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUsesNull() As Boolean
            Return Me.IsNull(Me.tableInventory.UsesColumn)
        End Function
        Public Sub SetUsesNull()
            Me(Me.tableInventory.UsesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsGrpTitleNull() As Boolean
            Return Me.IsNull(Me.tableInventory.GrpTitleColumn)
        End Function
        Public Sub SetGrpTitleNull()
            Me(Me.tableInventory.GrpTitleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableInventory.BarcodeColumn)
        End Function
        Public Sub SetBarcodeNull()
            Me(Me.tableInventory.BarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBarcodeTextNull() As Boolean
            Return Me.IsNull(Me.tableInventory.BarcodeTextColumn)
        End Function
        Public Sub SetBarcodeTextNull()
            Me(Me.tableInventory.BarcodeTextColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser1Null() As Boolean
            Return Me.IsNull(Me.tableInventory.User1Column)
        End Function
        Public Sub SetUser1Null()
            Me(Me.tableInventory.User1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser2Null() As Boolean
            Return Me.IsNull(Me.tableInventory.User2Column)
        End Function
        Public Sub SetUser2Null()
            Me(Me.tableInventory.User2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser3Null() As Boolean
            Return Me.IsNull(Me.tableInventory.User3Column)
        End Function
        Public Sub SetUser3Null()
            Me(Me.tableInventory.User3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser4Null() As Boolean
            Return Me.IsNull(Me.tableInventory.User4Column)
        End Function
        Public Sub SetUser4Null()
            Me(Me.tableInventory.User4Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser5Null() As Boolean
            Return Me.IsNull(Me.tableInventory.User5Column)
        End Function
        Public Sub SetUser5Null()
            Me(Me.tableInventory.User5Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser6Null() As Boolean
            Return Me.IsNull(Me.tableInventory.User6Column)
        End Function
        Public Sub SetUser6Null()
            Me(Me.tableInventory.User6Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser7Null() As Boolean
            Return Me.IsNull(Me.tableInventory.User7Column)
        End Function
        Public Property [Title7]() As String
            Get
                If Me.IsTitle7Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInventory.Title7Column),String)
                End If
            End Get
            Set
                Me(Me.tableInventory.Title7Column) = value
            End Set
        End Property
        Public Property [Title8]() As String
            Get
                If Me.IsTitle8Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableInventory.Title8Column),String)
                End If
            End Get
            Set
                Me(Me.tableInventory.Title8Column) = value
            End Set
        End Property
    End Class

    Public Delegate Sub InventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As InventoryRowChangeEvent)

    Public Class InventoryRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As InventoryRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As InventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As InventoryRow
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

    Partial Public Class PropertiesRow
        Public Function IsUniqueIDNull() As Boolean
            Return Me.IsNull(Me.tableProperties.UniqueIDColumn)
        End Function
        Public Sub SetUniqueIDNull()
            Me(Me.tableProperties.UniqueIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Sub SetStateNull()
            Me(Me.tableProperties.StateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPostalCodeNull() As Boolean
            Return Me.IsNull(Me.tableProperties.PostalCodeColumn)
        End Function
        Public Sub SetPostalCodeNull()
            Me(Me.tableProperties.PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableProperties.ContactPhoneColumn)
        End Function
        Public Sub SetContactPhoneNull()
            Me(Me.tableProperties.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableProperties.NotesColumn)
        End Function
        Public Sub SetNotesNull()
            Me(Me.tableProperties.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDirectionsNull() As Boolean
            Return Me.IsNull(Me.tableProperties.DirectionsColumn)
        End Function
        Public Sub SetDirectionsNull()
            Me(Me.tableProperties.DirectionsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactExtNull() As Boolean
            Return Me.IsNull(Me.tableProperties.ContactExtColumn)
        End Function
        Public Sub SetContactExtNull()
            Me(Me.tableProperties.ContactExtColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContactEmailNull() As Boolean
            Return Me.IsNull(Me.tableProperties.ContactEmailColumn)
        End Function
        Public Sub SetContactEmailNull()
            Me(Me.tableProperties.ContactEmailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableProperties.CountryColumn)
        End Function
        Public Sub SetCountryNull()
            Me(Me.tableProperties.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser1Null() As Boolean
            Return Me.IsNull(Me.tableProperties.User1Column)
        End Function
        Public Sub SetUser1Null()
            Me(Me.tableProperties.User1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser2Null() As Boolean
            Return Me.IsNull(Me.tableProperties.User2Column)
        End Function
        Public Sub SetUser2Null()
            Me(Me.tableProperties.User2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser3Null() As Boolean
            Return Me.IsNull(Me.tableProperties.User3Column)
        End Function
        Public Sub SetUser3Null()
            Me(Me.tableProperties.User3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser4Null() As Boolean
            Return Me.IsNull(Me.tableProperties.User4Column)
        End Function
        Public Sub SetUser4Null()
            Me(Me.tableProperties.User4Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser5Null() As Boolean
            Return Me.IsNull(Me.tableProperties.User5Column)
        End Function
        Public Sub SetUser5Null()
            Me(Me.tableProperties.User5Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser6Null() As Boolean
            Return Me.IsNull(Me.tableProperties.User6Column)
        End Function
        Public Sub SetUser6Null()
            Me(Me.tableProperties.User6Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser7Null() As Boolean
            Return Me.IsNull(Me.tableProperties.User7Column)
        End Function
        Public Sub SetUser7Null()
            Me(Me.tableProperties.User7Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUser8Null() As Boolean
            Return Me.IsNull(Me.tableProperties.User8Column)
        End Function
        Public Sub SetUser8Null()
            Me(Me.tableProperties.User8Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsIsActiveNull() As Boolean
            Return Me.IsNull(Me.tableProperties.IsActiveColumn)
        End Function
        Public Sub SetIsActiveNull()
            Me(Me.tableProperties.IsActiveColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub PropertiesRowChangeEventHandler(ByVal sender As Object, ByVal e As PropertiesRowChangeEvent)

    Public Class PropertiesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As PropertiesRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As PropertiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As PropertiesRow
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

    Partial Public Class QuickAssignRow
        Inherits Global.System.Data.DataRow
        Private tableQuickAssign As QuickAssignDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQuickAssign = CType(Me.Table,QuickAssignDataTable)
        End Sub
        Public Property [QItem]() As String
            Get
                If Me.IsQItemNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableQuickAssign.QItemColumn),String)
                End If
            End Get
            Set
                Me(Me.tableQuickAssign.QItemColumn) = value
            End Set
        End Property
        Public Function IsQItemNull() As Boolean
            Return Me.IsNull(Me.tableQuickAssign.QItemColumn)
        End Function
        Public Sub SetQItemNull()
            Me(Me.tableQuickAssign.QItemColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [ItemType]() As Short
            Get
                Try
                    Return CType(Me(Me.tableQuickAssign.ItemTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'QuickAssign' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuickAssign.ItemTypeColumn) = value
            End Set
        End Property
        Public Function IsItemTypeNull() As Boolean
            Return Me.IsNull(Me.tableQuickAssign.ItemTypeColumn)
        End Function
        Public Sub SetItemTypeNull()
            Me(Me.tableQuickAssign.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [UserField]() As String
            Get
                If Me.IsUserFieldNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableQuickAssign.UserFieldColumn),String)
                End If
            End Get
            Set
                Me(Me.tableQuickAssign.UserFieldColumn) = value
            End Set
        End Property
        Public Function IsUserFieldNull() As Boolean
            Return Me.IsNull(Me.tableQuickAssign.UserFieldColumn)
        End Function
        Public Sub SetUserFieldNull()
            Me(Me.tableQuickAssign.UserFieldColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [AssignID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableQuickAssign.AssignIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssignID' in table 'QuickAssign' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQuickAssign.AssignIDColumn) = value
            End Set
        End Property
        Public Function IsAssignIDNull() As Boolean
            Return Me.IsNull(Me.tableQuickAssign.AssignIDColumn)
        End Function
        Public Sub SetAssignIDNull()
            Me(Me.tableQuickAssign.AssignIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub QuickAssignRowChangeEventHandler(ByVal sender As Object, ByVal e As QuickAssignRowChangeEvent)

    Public Class QuickAssignRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As QuickAssignRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As QuickAssignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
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

    Partial Public Class Rec_LinksDataTable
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
        Public ReadOnly Property LinkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkID
            End Get
        End Property
        Public ReadOnly Property ModuleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleNo
            End Get
        End Property
        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentID
            End Get
        End Property
        Public ReadOnly Property ChildIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChildID
            End Get
        End Property
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        <Global.System.ComponentModel.Browsable(false)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As Rec_LinksRow
            Get
                Return CType(Me.Rows(index),Rec_LinksRow)
            End Get
        End Property
        Public Overloads Sub AddRec_LinksRow(ByVal row As Rec_LinksRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByLinkID(ByVal LinkID As Integer) As Rec_LinksRow
            Return CType(Me.Rows.Find(New Object() {LinkID}),Rec_LinksRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Rec_LinksDataTable = CType(MyBase.Clone,Rec_LinksDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Rec_LinksDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnLinkID = MyBase.Columns("LinkID")
            Me.columnModuleNo = MyBase.Columns("ModuleNo")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnChildID = MyBase.Columns("ChildID")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        Private Sub InitClass()
            Me.columnLinkID = New Global.System.Data.DataColumn("LinkID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkID)
            Me.columnModuleNo = New Global.System.Data.DataColumn("ModuleNo", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleNo)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnChildID = New Global.System.Data.DataColumn("ChildID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChildID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinkID}, true))
            Me.columnLinkID.AutoIncrement = true
            Me.columnLinkID.AutoIncrementSeed = -1
            Me.columnLinkID.AutoIncrementStep = -1
            Me.columnLinkID.AllowDBNull = false
            Me.columnLinkID.Unique = true
        End Sub
        Public Function NewRec_LinksRow() As Rec_LinksRow
            Return CType(Me.NewRow,Rec_LinksRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Rec_LinksRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Rec_LinksRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Rec_LinksRowChanged(Me, New Rec_LinksRowChangeEvent(CType(e.Row,Rec_LinksRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Rec_LinksRowChanging(Me, New Rec_LinksRowChangeEvent(CType(e.Row,Rec_LinksRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Rec_LinksRowDeleted(Me, New Rec_LinksRowChangeEvent(CType(e.Row,Rec_LinksRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Rec_LinksRowDeleting(Me, New Rec_LinksRowChangeEvent(CType(e.Row,Rec_LinksRow), e.Action))
        End Sub
        Public Sub RemoveRec_LinksRow(ByVal row As Rec_LinksRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Rec_LinksRow
        Inherits Global.System.Data.DataRow
        Private tableRec_Links As Rec_LinksDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRec_Links = CType(Me.Table,Rec_LinksDataTable)
        End Sub
        Public Property [LinkID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableRec_Links.LinkIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkID' in table 'Rec_Links' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRec_Links.LinkIDColumn) = value
            End Set
        End Property
        Public Function IsLinkIDNull() As Boolean
            Return Me.IsNull(Me.tableRec_Links.LinkIDColumn)
        End Function
        Public Sub SetLinkIDNull()
            Me(Me.tableRec_Links.LinkIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [ModuleNo]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableRec_Links.ModuleNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModuleNo' in table 'Rec_Links' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRec_Links.ModuleNoColumn) = value
            End Set
        End Property
        Public Function IsModuleNoNull() As Boolean
            Return Me.IsNull(Me.tableRec_Links.ModuleNoColumn)
        End Function
        Public Sub SetModuleNoNull()
            Me(Me.tableRec_Links.ModuleNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [ParentID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableRec_Links.ParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentID' in table 'Rec_Links' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRec_Links.ParentIDColumn) = value
            End Set
        End Property
        Public Function IsParentIDNull() As Boolean
            Return Me.IsNull(Me.tableRec_Links.ParentIDColumn)
        End Function
        Public Sub SetParentIDNull()
            Me(Me.tableRec_Links.ParentIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [ChildID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableRec_Links.ChildIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChildID' in table 'Rec_Links' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRec_Links.ChildIDColumn) = value
            End Set
        End Property
        Public Function IsChildIDNull() As Boolean
            Return Me.IsNull(Me.tableRec_Links.ChildIDColumn)
        End Function
        Public Sub SetChildIDNull()
            Me(Me.tableRec_Links.ChildIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Description]() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableRec_Links.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tableRec_Links.DescriptionColumn) = value
            End Set
        End Property
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableRec_Links.DescriptionColumn)
        End Function
        Public Sub SetDescriptionNull()
            Me(Me.tableRec_Links.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub Rec_LinksRowChangeEventHandler(ByVal sender As Object, ByVal e As Rec_LinksRowChangeEvent)

    Public Class Rec_LinksRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Rec_LinksRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As Rec_LinksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As Rec_LinksRow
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

    Partial Public Class TripLogDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "TripLog"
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
        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property
        Public ReadOnly Property AssetUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetUID
            End Get
        End Property
        Public ReadOnly Property TripStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTripStart
            End Get
        End Property
        Public ReadOnly Property TripEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTripEnd
            End Get
        End Property
        Public ReadOnly Property OdometerStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdometerStart
            End Get
        End Property
        Public ReadOnly Property OdometerEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdometerEnd
            End Get
        End Property
        Public ReadOnly Property TotalMileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMile
            End Get
        End Property
        Public ReadOnly Property DesignationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesignation
            End Get
        End Property
        Public ReadOnly Property EmployeeUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeUID
            End Get
        End Property
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        Public ReadOnly Property BillableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillable
            End Get
        End Property
        <Global.System.ComponentModel.Browsable(false)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As TripLogRow
            Get
                Return CType(Me.Rows(index),TripLogRow)
            End Get
        End Property
        Public Event TripLogRowChanging As TripLogRowChangeEventHandler
        Public Event TripLogRowChanged As TripLogRowChangeEventHandler
        Public Event TripLogRowDeleting As TripLogRowChangeEventHandler
        Public Event TripLogRowDeleted As TripLogRowChangeEventHandler
        Public Overloads Sub AddTripLogRow(ByVal row As TripLogRow)
            Me.Rows.Add(row)
        End Sub
    End Class

    Partial Public Class TripLogRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTripLog = CType(Me.Table,TripLogDataTable)
        End Sub
        Public Property [UniqueID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTripLog.UniqueIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UniqueID' in table 'TripLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripLog.UniqueIDColumn) = value
            End Set
        End Property
        Public Function IsUniqueIDNull() As Boolean
            Return Me.IsNull(Me.tableTripLog.UniqueIDColumn)
        End Function
        Public Sub SetUniqueIDNull()
            Me(Me.tableTripLog.UniqueIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [AssetUID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTripLog.AssetUIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetUID' in table 'TripLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripLog.AssetUIDColumn) = value
            End Set
        End Property
        Public Property [TripStart]() As Date
            Get
                Try
                    Return CType(Me(Me.tableTripLog.TripStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TripStart' in table 'TripLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripLog.TripStartColumn) = value
            End Set
        End Property
        Public Property [TripEnd]() As Date
            Get
                Try
                    Return CType(Me(Me.tableTripLog.TripEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TripEnd' in table 'TripLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripLog.TripEndColumn) = value
            End Set
        End Property
        Public Property [OdometerStart]() As Double
            Get
                Try
                    Return CType(Me(Me.tableTripLog.OdometerStartColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdometerStart' in table 'TripLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripLog.OdometerStartColumn) = value
            End Set
        End Property
        Public Property [OdometerEnd]() As Double
            Get
                Try
                    Return CType(Me(Me.tableTripLog.OdometerEndColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdometerEnd' in table 'TripLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripLog.OdometerEndColumn) = value
            End Set
        End Property
        Public Property [TotalMile]() As Double
            Get
                Try
                    Return CType(Me(Me.tableTripLog.TotalMileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalMile' in table 'TripLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripLog.TotalMileColumn) = value
            End Set
        End Property
        Public Property [Designation]() As String
            Get
                If Me.IsDesignationNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTripLog.DesignationColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTripLog.DesignationColumn) = value
            End Set
        End Property
        Public Property [EmployeeUID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableTripLog.EmployeeUIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeUID' in table 'TripLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTripLog.EmployeeUIDColumn) = value
            End Set
        End Property
        Public Property [Notes]() As String
            Get
                If Me.IsNotesNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableTripLog.NotesColumn),String)
                End If
            End Get
            Set
                Me(Me.tableTripLog.NotesColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub TripLogRowChangeEventHandler(ByVal sender As Object, ByVal e As TripLogRowChangeEvent)

    Public Class TripLogRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As TripLogRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As TripLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As TripLogRow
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

    Partial Public Class SpecialRow
        Public Function IsUniqueIDNull() As Boolean
            Return Me.IsNull(Me.tableSpecial.UniqueIDColumn)
        End Function
        Public Sub SetUniqueIDNull()
            Me(Me.tableSpecial.UniqueIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Sub SetTitle3Null()
            Me(Me.tableSpecial.Title3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTitle4Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Title4Column)
        End Function
        Public Sub SetTitle4Null()
            Me(Me.tableSpecial.Title4Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTitle5Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Title5Column)
        End Function
        Public Sub SetTitle5Null()
            Me(Me.tableSpecial.Title5Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTitle6Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Title6Column)
        End Function
        Public Sub SetTitle6Null()
            Me(Me.tableSpecial.Title6Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTitle7Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Title7Column)
        End Function
        Public Sub SetTitle7Null()
            Me(Me.tableSpecial.Title7Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTitle8Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Title8Column)
        End Function
        Public Sub SetTitle8Null()
            Me(Me.tableSpecial.Title8Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTitle9Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Title9Column)
        End Function
        Public Sub SetTitle9Null()
            Me(Me.tableSpecial.Title9Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTitle10Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Title10Column)
        End Function
        Public Sub SetTitle10Null()
            Me(Me.tableSpecial.Title10Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsField1Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Field1Column)
        End Function
        Public Sub SetField1Null()
            Me(Me.tableSpecial.Field1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsField2Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Field2Column)
        End Function
        Public Sub SetField2Null()
            Me(Me.tableSpecial.Field2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsField3Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Field3Column)
        End Function
        Public Sub SetField3Null()
            Me(Me.tableSpecial.Field3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsField4Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Field4Column)
        End Function
        Public Sub SetField4Null()
            Me(Me.tableSpecial.Field4Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsField5Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Field5Column)
        End Function
        Public Sub SetField5Null()
            Me(Me.tableSpecial.Field5Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsField6Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Field6Column)
        End Function
        Public Sub SetField6Null()
            Me(Me.tableSpecial.Field6Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsField7Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Field7Column)
        End Function
        Public Sub SetField7Null()
            Me(Me.tableSpecial.Field7Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsField8Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Field8Column)
        End Function
        Public Sub SetField8Null()
            Me(Me.tableSpecial.Field8Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsField9Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Field9Column)
        End Function
        Public Sub SetField9Null()
            Me(Me.tableSpecial.Field9Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsField10Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Field10Column)
        End Function
        Public Sub SetField10Null()
            Me(Me.tableSpecial.Field10Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialRowChangeEvent)

    Public Class SpecialRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As SpecialRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As SpecialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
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

End Class
