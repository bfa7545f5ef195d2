Option Strict Off
Option Explicit On

'''<summary>
'''The tables and row classes of ObmeRelDataSet that the other pieces use but do not declare.
'''</summary>
Partial Public Class ObmeRelDataSet

    Partial Public Class IssuesDataTable

        Public ReadOnly Property IssueTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueType
            End Get
        End Property

        Public ReadOnly Property AssetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetName
            End Get
        End Property

        Public ReadOnly Property LineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine
            End Get
        End Property

        Public ReadOnly Property IssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssue
            End Get
        End Property

        Public ReadOnly Property ReportedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportedBy
            End Get
        End Property

        Public ReadOnly Property DownTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownTime
            End Get
        End Property

        Public ReadOnly Property TxTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTxTime
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property AssignedToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssignedTo
            End Get
        End Property

        Public ReadOnly Property IsCompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCompleted
            End Get
        End Property

        Public ReadOnly Property ManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManager
            End Get
        End Property

        Public ReadOnly Property CrewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrew
            End Get
        End Property

        Public ReadOnly Property CompletionNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompletionNotes
            End Get
        End Property

        Public ReadOnly Property DateResolvedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateResolved
            End Get
        End Property

        Public ReadOnly Property IssueDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueDetails
            End Get
        End Property

        Public ReadOnly Property AssetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetID
            End Get
        End Property

        Public ReadOnly Property HistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistory
            End Get
        End Property

        Public ReadOnly Property ClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassification
            End Get
        End Property

        Public ReadOnly Property ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property

        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property

        Public ReadOnly Property ContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactEmail
            End Get
        End Property

        Public ReadOnly Property EmployIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployID
            End Get
        End Property

        Public ReadOnly Property EmailedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailed
            End Get
        End Property

        Public ReadOnly Property HasWOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasWO
            End Get
        End Property

        Public ReadOnly Property WorkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkID
            End Get
        End Property

        Public ReadOnly Property SavedHistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSavedHistory
            End Get
        End Property

        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property

        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property

        Public ReadOnly Property ItemTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemType
            End Get
        End Property

        Public ReadOnly Property IssueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueDate
            End Get
        End Property

        Public ReadOnly Property IssueTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueTime
            End Get
        End Property

        Public ReadOnly Property IssueMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueMemo
            End Get
        End Property

        Public ReadOnly Property intTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintTime
            End Get
        End Property

        Public ReadOnly Property AssetRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetRef
            End Get
        End Property

    End Class

    Public Delegate Sub IssuePartsRowChangeEventHandler(ByVal sender As Object, ByVal e As IssuePartsRowChangeEvent)

    Partial Public Class IssuePartsDataTable
        Inherits Global.System.Data.TypedTableBase(Of IssuePartsRow)

        Private columnIssueID As Global.System.Data.DataColumn
        Private columnPartCnt As Global.System.Data.DataColumn
        Private columnQtyUsed As Global.System.Data.DataColumn
        Private columnCheckedOut As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnReference As Global.System.Data.DataColumn
        Private columnPartNo As Global.System.Data.DataColumn
        Private columnIssueDate As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "IssueParts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property IssueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueID
            End Get
        End Property

        Public ReadOnly Property PartCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCnt
            End Get
        End Property

        Public ReadOnly Property QtyUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyUsed
            End Get
        End Property

        Public ReadOnly Property CheckedOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckedOut
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property

        Public ReadOnly Property PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartNo
            End Get
        End Property

        Public ReadOnly Property IssueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueDate
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As IssuePartsRow
            Get
                Return CType(Me.Rows(index),IssuePartsRow)
            End Get
        End Property

        Public Event IssuePartsRowChanging As IssuePartsRowChangeEventHandler
        Public Event IssuePartsRowChanged As IssuePartsRowChangeEventHandler
        Public Event IssuePartsRowDeleting As IssuePartsRowChangeEventHandler
        Public Event IssuePartsRowDeleted As IssuePartsRowChangeEventHandler

        Public Overloads Sub AddIssuePartsRow(ByVal row As IssuePartsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IssuePartsDataTable = CType(MyBase.Clone,IssuePartsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IssuePartsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIssueID = MyBase.Columns("IssueID")
            Me.columnPartCnt = MyBase.Columns("PartCnt")
            Me.columnQtyUsed = MyBase.Columns("QtyUsed")
            Me.columnCheckedOut = MyBase.Columns("CheckedOut")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnPartNo = MyBase.Columns("PartNo")
            Me.columnIssueDate = MyBase.Columns("IssueDate")
        End Sub

        Private Sub InitClass()
            Me.columnIssueID = New Global.System.Data.DataColumn("IssueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueID)
            Me.columnPartCnt = New Global.System.Data.DataColumn("PartCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCnt)
            Me.columnQtyUsed = New Global.System.Data.DataColumn("QtyUsed", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyUsed)
            Me.columnCheckedOut = New Global.System.Data.DataColumn("CheckedOut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckedOut)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnPartNo = New Global.System.Data.DataColumn("PartNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartNo)
            Me.columnIssueDate = New Global.System.Data.DataColumn("IssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueDate)
        End Sub

        Public Function NewIssuePartsRow() As IssuePartsRow
            Return CType(Me.NewRow,IssuePartsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IssuePartsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IssuePartsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IssuePartsRowChanged(Me, New IssuePartsRowChangeEvent(CType(e.Row,IssuePartsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IssuePartsRowChanging(Me, New IssuePartsRowChangeEvent(CType(e.Row,IssuePartsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IssuePartsRowDeleted(Me, New IssuePartsRowChangeEvent(CType(e.Row,IssuePartsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IssuePartsRowDeleting(Me, New IssuePartsRowChangeEvent(CType(e.Row,IssuePartsRow), e.Action))
        End Sub

        Public Sub RemoveIssuePartsRow(ByVal row As IssuePartsRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class IssuePartsRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIssueParts = CType(Me.Table,IssuePartsDataTable)
        End Sub

    End Class

    Public Class IssuePartsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As IssuePartsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As IssuePartsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As IssuePartsRow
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

    Public Delegate Sub IssueAssignRowChangeEventHandler(ByVal sender As Object, ByVal e As IssueAssignRowChangeEvent)

    Partial Public Class IssueAssignDataTable
        Inherits Global.System.Data.TypedTableBase(Of IssueAssignRow)

        Private columnAssignID As Global.System.Data.DataColumn
        Private columnItemType As Global.System.Data.DataColumn
        Private columnQItem As Global.System.Data.DataColumn
        Private columnAssetID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "IssueAssign"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property AssignIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssignID
            End Get
        End Property

        Public ReadOnly Property ItemTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemType
            End Get
        End Property

        Public ReadOnly Property QItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQItem
            End Get
        End Property

        Public ReadOnly Property AssetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As IssueAssignRow
            Get
                Return CType(Me.Rows(index),IssueAssignRow)
            End Get
        End Property

        Public Event IssueAssignRowChanging As IssueAssignRowChangeEventHandler
        Public Event IssueAssignRowChanged As IssueAssignRowChangeEventHandler
        Public Event IssueAssignRowDeleting As IssueAssignRowChangeEventHandler
        Public Event IssueAssignRowDeleted As IssueAssignRowChangeEventHandler

        Public Overloads Sub AddIssueAssignRow(ByVal row As IssueAssignRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IssueAssignDataTable = CType(MyBase.Clone,IssueAssignDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IssueAssignDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAssignID = MyBase.Columns("AssignID")
            Me.columnItemType = MyBase.Columns("ItemType")
            Me.columnQItem = MyBase.Columns("QItem")
            Me.columnAssetID = MyBase.Columns("AssetID")
        End Sub

        Private Sub InitClass()
            Me.columnAssignID = New Global.System.Data.DataColumn("AssignID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssignID)
            Me.columnItemType = New Global.System.Data.DataColumn("ItemType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemType)
            Me.columnQItem = New Global.System.Data.DataColumn("QItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQItem)
            Me.columnAssetID = New Global.System.Data.DataColumn("AssetID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAssignID}, true))
            Me.columnAssignID.AutoIncrement = true
            Me.columnAssignID.AutoIncrementSeed = -1
            Me.columnAssignID.AutoIncrementStep = -1
            Me.columnAssignID.AllowDBNull = false
            Me.columnAssignID.Unique = true
        End Sub

        Public Function NewIssueAssignRow() As IssueAssignRow
            Return CType(Me.NewRow,IssueAssignRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IssueAssignRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IssueAssignRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IssueAssignRowChanged(Me, New IssueAssignRowChangeEvent(CType(e.Row,IssueAssignRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IssueAssignRowChanging(Me, New IssueAssignRowChangeEvent(CType(e.Row,IssueAssignRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IssueAssignRowDeleted(Me, New IssueAssignRowChangeEvent(CType(e.Row,IssueAssignRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IssueAssignRowDeleting(Me, New IssueAssignRowChangeEvent(CType(e.Row,IssueAssignRow), e.Action))
        End Sub

        Public Sub RemoveIssueAssignRow(ByVal row As IssueAssignRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class IssueAssignRow
        Inherits Global.System.Data.DataRow

        Private tableIssueAssign As IssueAssignDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIssueAssign = CType(Me.Table,IssueAssignDataTable)
        End Sub

        Public Property AssignID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableIssueAssign.AssignIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssignID' in table 'IssueAssign' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssueAssign.AssignIDColumn) = value
            End Set
        End Property

        Public Function IsAssignIDNull() As Boolean
            Return Me.IsNull(Me.tableIssueAssign.AssignIDColumn)
        End Function

        Public Sub SetAssignIDNull()
            Me(Me.tableIssueAssign.AssignIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ItemType() As Integer
            Get
                Try
                    Return CType(Me(Me.tableIssueAssign.ItemTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemType' in table 'IssueAssign' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssueAssign.ItemTypeColumn) = value
            End Set
        End Property

        Public Function IsItemTypeNull() As Boolean
            Return Me.IsNull(Me.tableIssueAssign.ItemTypeColumn)
        End Function

        Public Sub SetItemTypeNull()
            Me(Me.tableIssueAssign.ItemTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property QItem() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueAssign.QItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QItem' in table 'IssueAssign' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssueAssign.QItemColumn) = value
            End Set
        End Property

        Public Function IsQItemNull() As Boolean
            Return Me.IsNull(Me.tableIssueAssign.QItemColumn)
        End Function

        Public Sub SetQItemNull()
            Me(Me.tableIssueAssign.QItemColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property AssetID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableIssueAssign.AssetIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetID' in table 'IssueAssign' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssueAssign.AssetIDColumn) = value
            End Set
        End Property

        Public Function IsAssetIDNull() As Boolean
            Return Me.IsNull(Me.tableIssueAssign.AssetIDColumn)
        End Function

        Public Sub SetAssetIDNull()
            Me(Me.tableIssueAssign.AssetIDColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class IssueAssignRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As IssueAssignRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As IssueAssignRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As IssueAssignRow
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

    Public Delegate Sub CountsRowChangeEventHandler(ByVal sender As Object, ByVal e As CountsRowChangeEvent)

    Partial Public Class CountsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CountsRow)

        Private columnCntDate As Global.System.Data.DataColumn
        Private columnLine As Global.System.Data.DataColumn
        Private columnCountValue As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Counts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub

        Public ReadOnly Property CntDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCntDate
            End Get
        End Property

        Public ReadOnly Property LineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine
            End Get
        End Property

        Public ReadOnly Property CountValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountValue
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CountsRow
            Get
                Return CType(Me.Rows(index),CountsRow)
            End Get
        End Property

        Public Event CountsRowChanging As CountsRowChangeEventHandler
        Public Event CountsRowChanged As CountsRowChangeEventHandler
        Public Event CountsRowDeleting As CountsRowChangeEventHandler
        Public Event CountsRowDeleted As CountsRowChangeEventHandler

        Public Overloads Sub AddCountsRow(ByVal row As CountsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CountsDataTable = CType(MyBase.Clone,CountsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CountsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCntDate = MyBase.Columns("CntDate")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnCountValue = MyBase.Columns("CountValue")
        End Sub

        Private Sub InitClass()
            Me.columnCntDate = New Global.System.Data.DataColumn("CntDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCntDate)
            Me.columnLine = New Global.System.Data.DataColumn("Line", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine)
            Me.columnCountValue = New Global.System.Data.DataColumn("CountValue", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountValue)
        End Sub

        Public Function NewCountsRow() As CountsRow
            Return CType(Me.NewRow,CountsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CountsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CountsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CountsRowChanged(Me, New CountsRowChangeEvent(CType(e.Row,CountsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CountsRowChanging(Me, New CountsRowChangeEvent(CType(e.Row,CountsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CountsRowDeleted(Me, New CountsRowChangeEvent(CType(e.Row,CountsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CountsRowDeleting(Me, New CountsRowChangeEvent(CType(e.Row,CountsRow), e.Action))
        End Sub

        Public Sub RemoveCountsRow(ByVal row As CountsRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class CountsRow
        Inherits Global.System.Data.DataRow

        Private tableCounts As CountsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCounts = CType(Me.Table,CountsDataTable)
        End Sub

        Public Property CntDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableCounts.CntDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CntDate' in table 'Counts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounts.CntDateColumn) = value
            End Set
        End Property

        Public Function IsCntDateNull() As Boolean
            Return Me.IsNull(Me.tableCounts.CntDateColumn)
        End Function

        Public Sub SetCntDateNull()
            Me(Me.tableCounts.CntDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Line() As String
            Get
                Try
                    Return CType(Me(Me.tableCounts.LineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line' in table 'Counts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounts.LineColumn) = value
            End Set
        End Property

        Public Function IsLineNull() As Boolean
            Return Me.IsNull(Me.tableCounts.LineColumn)
        End Function

        Public Sub SetLineNull()
            Me(Me.tableCounts.LineColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property CountValue() As Double
            Get
                Try
                    Return CType(Me(Me.tableCounts.CountValueColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountValue' in table 'Counts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCounts.CountValueColumn) = value
            End Set
        End Property

        Public Function IsCountValueNull() As Boolean
            Return Me.IsNull(Me.tableCounts.CountValueColumn)
        End Function

        Public Sub SetCountValueNull()
            Me(Me.tableCounts.CountValueColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class CountsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CountsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CountsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CountsRow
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

    Public Delegate Sub AttachmentsRowChangeEventHandler(ByVal sender As Object, ByVal e As AttachmentsRowChangeEvent)

    Partial Public Class AttachmentsDataTable
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttachmentsDataTable = CType(MyBase.Clone,AttachmentsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttachmentsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAttachID = MyBase.Columns("AttachID")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnLink = MyBase.Columns("Link")
            Me.columnAttType = MyBase.Columns("AttType")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub

        Private Sub InitClass()
            Me.columnAttachID = New Global.System.Data.DataColumn("AttachID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachID)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnLink = New Global.System.Data.DataColumn("Link", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLink)
            Me.columnAttType = New Global.System.Data.DataColumn("AttType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAttachID}, true))
            Me.columnAttachID.AutoIncrement = true
            Me.columnAttachID.AutoIncrementSeed = -1
            Me.columnAttachID.AutoIncrementStep = -1
            Me.columnAttachID.AllowDBNull = false
            Me.columnAttachID.Unique = true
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
        Inherits Global.System.Data.DataRow

        Private tableAttachments As AttachmentsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAttachments = CType(Me.Table,AttachmentsDataTable)
        End Sub

        Public Property AttachID() As Integer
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

        Public Property ParentID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAttachments.ParentIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentID' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.ParentIDColumn) = value
            End Set
        End Property

        Public Function IsParentIDNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.ParentIDColumn)
        End Function

        Public Sub SetParentIDNull()
            Me(Me.tableAttachments.ParentIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Link() As String
            Get
                Try
                    Return CType(Me(Me.tableAttachments.LinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Link' in table 'Attachments' is DBNull.", e)
                End Try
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

        Public Property AttType() As String
            Get
                Try
                    Return CType(Me(Me.tableAttachments.AttTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttType' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.AttTypeColumn) = value
            End Set
        End Property

        Public Function IsAttTypeNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.AttTypeColumn)
        End Function

        Public Sub SetAttTypeNull()
            Me(Me.tableAttachments.AttTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me.tableAttachments.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAttachments.DescriptionColumn) = value
            End Set
        End Property

        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.DescriptionColumn)
        End Function

        Public Sub SetDescriptionNull()
            Me(Me.tableAttachments.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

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

    Public Delegate Sub IssueSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As IssueSettingsRowChangeEvent)

    Partial Public Class IssueSettingsRow
        Inherits Global.System.Data.DataRow

        Private tableIssueSettings As IssueSettingsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIssueSettings = CType(Me.Table,IssueSettingsDataTable)
        End Sub

        Public Property SettingsID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableIssueSettings.SettingsIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettingsID' in table 'IssueSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssueSettings.SettingsIDColumn) = value
            End Set
        End Property

        Public Function IsSettingsIDNull() As Boolean
            Return Me.IsNull(Me.tableIssueSettings.SettingsIDColumn)
        End Function

        Public Sub SetSettingsIDNull()
            Me(Me.tableIssueSettings.SettingsIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property NextNo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableIssueSettings.NextNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextNo' in table 'IssueSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssueSettings.NextNoColumn) = value
            End Set
        End Property

        Public Function IsNextNoNull() As Boolean
            Return Me.IsNull(Me.tableIssueSettings.NextNoColumn)
        End Function

        Public Sub SetNextNoNull()
            Me(Me.tableIssueSettings.NextNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property UsePrefix() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableIssueSettings.UsePrefixColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsePrefix' in table 'IssueSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssueSettings.UsePrefixColumn) = value
            End Set
        End Property

        Public Function IsUsePrefixNull() As Boolean
            Return Me.IsNull(Me.tableIssueSettings.UsePrefixColumn)
        End Function

        Public Sub SetUsePrefixNull()
            Me(Me.tableIssueSettings.UsePrefixColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property UseEMail() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableIssueSettings.UseEMailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseEMail' in table 'IssueSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssueSettings.UseEMailColumn) = value
            End Set
        End Property

        Public Function IsUseEMailNull() As Boolean
            Return Me.IsNull(Me.tableIssueSettings.UseEMailColumn)
        End Function

        Public Sub SetUseEMailNull()
            Me(Me.tableIssueSettings.UseEMailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property EMailAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueSettings.EMailAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailAddress' in table 'IssueSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssueSettings.EMailAddressColumn) = value
            End Set
        End Property

        Public Function IsEMailAddressNull() As Boolean
            Return Me.IsNull(Me.tableIssueSettings.EMailAddressColumn)
        End Function

        Public Sub SetEMailAddressNull()
            Me(Me.tableIssueSettings.EMailAddressColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property IssueStatus() As String
            Get
                Try
                    Return CType(Me(Me.tableIssueSettings.IssueStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssueStatus' in table 'IssueSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIssueSettings.IssueStatusColumn) = value
            End Set
        End Property

        Public Function IsIssueStatusNull() As Boolean
            Return Me.IsNull(Me.tableIssueSettings.IssueStatusColumn)
        End Function

        Public Sub SetIssueStatusNull()
            Me(Me.tableIssueSettings.IssueStatusColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class IssueSettingsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As IssueSettingsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As IssueSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As IssueSettingsRow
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
