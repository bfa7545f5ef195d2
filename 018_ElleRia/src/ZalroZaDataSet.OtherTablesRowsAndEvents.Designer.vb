Option Strict Off
Option Explicit On

' The tables, rows and change events of ZalroZaDataSet (purchase database) that its other pieces
' name but do not hold; columns follow the pieces' typed rows, the purchase schema and the start-up updates.
Partial Public Class ZalroZaDataSet

    Partial Public Class BlanketPODataTable
        Inherits Global.System.Data.TypedTableBase(Of BlanketPORow)

        Private columnBlanketCnt As Global.System.Data.DataColumn
        Private columnDateOpen As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "BlanketPO"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property BlanketCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlanketCnt
            End Get
        End Property

        Public ReadOnly Property BlanketIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlanketID
            End Get
        End Property

        Public ReadOnly Property POCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOCnt
            End Get
        End Property

        Public ReadOnly Property PONumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONum
            End Get
        End Property

        Public ReadOnly Property DateOpenedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOpened
            End Get
        End Property

        Public ReadOnly Property DateClosedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateClosed
            End Get
        End Property

        Public ReadOnly Property SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplier
            End Get
        End Property

        Public ReadOnly Property VendorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorID
            End Get
        End Property

        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property

        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property

        Public ReadOnly Property DateOpenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOpen
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As BlanketPORow
            Get
                Return CType(Me.Rows(index), BlanketPORow)
            End Get
        End Property

        Public Overloads Sub AddBlanketPORow(ByVal row As BlanketPORow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByBlanketCnt(ByVal BlanketCnt As Integer) As BlanketPORow
            Return CType(Me.Rows.Find(New Object() {BlanketCnt}), BlanketPORow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BlanketPODataTable = CType(MyBase.Clone(), BlanketPODataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BlanketPODataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBlanketCnt = MyBase.Columns("BlanketCnt")
            Me.columnBlanketID = MyBase.Columns("BlanketID")
            Me.columnPOCnt = MyBase.Columns("POCnt")
            Me.columnPONum = MyBase.Columns("PONum")
            Me.columnDateOpened = MyBase.Columns("DateOpened")
            Me.columnDateClosed = MyBase.Columns("DateClosed")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me.columnVendorID = MyBase.Columns("VendorID")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnDateOpen = MyBase.Columns("DateOpen")
        End Sub

        Private Sub InitClass()
            Me.columnBlanketCnt = New Global.System.Data.DataColumn("BlanketCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlanketCnt)
            Me.columnBlanketID = New Global.System.Data.DataColumn("BlanketID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlanketID)
            Me.columnPOCnt = New Global.System.Data.DataColumn("POCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOCnt)
            Me.columnPONum = New Global.System.Data.DataColumn("PONum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONum)
            Me.columnDateOpened = New Global.System.Data.DataColumn("DateOpened", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOpened)
            Me.columnDateClosed = New Global.System.Data.DataColumn("DateClosed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateClosed)
            Me.columnSupplier = New Global.System.Data.DataColumn("Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplier)
            Me.columnVendorID = New Global.System.Data.DataColumn("VendorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorID)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnDateOpen = New Global.System.Data.DataColumn("DateOpen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOpen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBlanketCnt}, True))
            Me.columnBlanketCnt.AutoIncrement = True
            Me.columnBlanketCnt.AutoIncrementSeed = -1
            Me.columnBlanketCnt.AutoIncrementStep = -1
            Me.columnBlanketCnt.AllowDBNull = False
            Me.columnBlanketCnt.Unique = True
        End Sub

        Public Function NewBlanketPORow() As BlanketPORow
            Return CType(Me.NewRow(), BlanketPORow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BlanketPORow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BlanketPORow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BlanketPORowChanged(Me, New BlanketPORowChangeEvent(CType(e.Row, BlanketPORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BlanketPORowChanging(Me, New BlanketPORowChangeEvent(CType(e.Row, BlanketPORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BlanketPORowDeleted(Me, New BlanketPORowChangeEvent(CType(e.Row, BlanketPORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BlanketPORowDeleting(Me, New BlanketPORowChangeEvent(CType(e.Row, BlanketPORow), e.Action))
        End Sub

    End Class

    Partial Public Class BlanketPORow
        Inherits Global.System.Data.DataRow

        Private tableBlanketPO As BlanketPODataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBlanketPO = CType(Me.Table, BlanketPODataTable)
        End Sub

        Public Property [BlanketCnt]() As Integer
            Get
                Return CType(Me(Me.tableBlanketPO.BlanketCntColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableBlanketPO.BlanketCntColumn) = value
            End Set
        End Property

        Public Property [BlanketID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.BlanketIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BlanketID' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableBlanketPO.BlanketIDColumn) = value
            End Set
        End Property

        Public Function IsBlanketIDNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.BlanketIDColumn)
        End Function

        Public Sub SetBlanketIDNull()
            Me(Me.tableBlanketPO.BlanketIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [POCnt]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.POCntColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POCnt' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableBlanketPO.POCntColumn) = value
            End Set
        End Property

        Public Function IsPOCntNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.POCntColumn)
        End Function

        Public Sub SetPOCntNull()
            Me(Me.tableBlanketPO.POCntColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [PONum]() As String
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.PONumColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PONum' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBlanketPO.PONumColumn) = value
            End Set
        End Property

        Public Function IsPONumNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.PONumColumn)
        End Function

        Public Sub SetPONumNull()
            Me(Me.tableBlanketPO.PONumColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [DateOpened]() As Date
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.DateOpenedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOpened' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableBlanketPO.DateOpenedColumn) = value
            End Set
        End Property

        Public Function IsDateOpenedNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.DateOpenedColumn)
        End Function

        Public Sub SetDateOpenedNull()
            Me(Me.tableBlanketPO.DateOpenedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [DateClosed]() As Date
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.DateClosedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateClosed' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableBlanketPO.DateClosedColumn) = value
            End Set
        End Property

        Public Function IsDateClosedNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.DateClosedColumn)
        End Function

        Public Sub SetDateClosedNull()
            Me(Me.tableBlanketPO.DateClosedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Supplier]() As String
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.SupplierColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supplier' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBlanketPO.SupplierColumn) = value
            End Set
        End Property

        Public Function IsSupplierNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.SupplierColumn)
        End Function

        Public Sub SetSupplierNull()
            Me(Me.tableBlanketPO.SupplierColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [VendorID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.VendorIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorID' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableBlanketPO.VendorIDColumn) = value
            End Set
        End Property

        Public Function IsVendorIDNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.VendorIDColumn)
        End Function

        Public Sub SetVendorIDNull()
            Me(Me.tableBlanketPO.VendorIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Amount]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.AmountColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableBlanketPO.AmountColumn) = value
            End Set
        End Property

        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.AmountColumn)
        End Function

        Public Sub SetAmountNull()
            Me(Me.tableBlanketPO.AmountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Balance]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.BalanceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableBlanketPO.BalanceColumn) = value
            End Set
        End Property

        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.BalanceColumn)
        End Function

        Public Sub SetBalanceNull()
            Me(Me.tableBlanketPO.BalanceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Status]() As String
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.StatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBlanketPO.StatusColumn) = value
            End Set
        End Property

        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.StatusColumn)
        End Function

        Public Sub SetStatusNull()
            Me(Me.tableBlanketPO.StatusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Notes]() As String
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.NotesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableBlanketPO.NotesColumn) = value
            End Set
        End Property

        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.NotesColumn)
        End Function

        Public Sub SetNotesNull()
            Me(Me.tableBlanketPO.NotesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [DateOpen]() As Date
            Get
                Try
                    Return CType(Me(Me.tableBlanketPO.DateOpenColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOpen' in table 'BlanketPO' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableBlanketPO.DateOpenColumn) = value
            End Set
        End Property

        Public Function IsDateOpenNull() As Boolean
            Return Me.IsNull(Me.tableBlanketPO.DateOpenColumn)
        End Function

        Public Sub SetDateOpenNull()
            Me(Me.tableBlanketPO.DateOpenColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub BlanketPORowChangeEventHandler(ByVal sender As Object, ByVal e As BlanketPORowChangeEvent)

    Public Class BlanketPORowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As BlanketPORow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As BlanketPORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As BlanketPORow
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

    Partial Public Class MailDocsDataTable
        Inherits Global.System.Data.TypedTableBase(Of MailDocsRow)

        Private columnUniqueID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "MailDocs"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As MailDocsRow
            Get
                Return CType(Me.Rows(index), MailDocsRow)
            End Get
        End Property

        Public Overloads Sub AddMailDocsRow(ByVal row As MailDocsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByUniqueID(ByVal UniqueID As Integer) As MailDocsRow
            Return CType(Me.Rows.Find(New Object() {UniqueID}), MailDocsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MailDocsDataTable = CType(MyBase.Clone(), MailDocsDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MailDocsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
        End Sub

        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
        End Sub

        Public Function NewMailDocsRow() As MailDocsRow
            Return CType(Me.NewRow(), MailDocsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MailDocsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MailDocsRow)
        End Function

    End Class

    Partial Public Class MailDocsRow
        Inherits Global.System.Data.DataRow

        Private tableMailDocs As MailDocsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMailDocs = CType(Me.Table, MailDocsDataTable)
        End Sub

        Public Property [UniqueID]() As Integer
            Get
                Return CType(Me(Me.tableMailDocs.UniqueIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMailDocs.UniqueIDColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class MailGroupsDataTable
        Inherits Global.System.Data.TypedTableBase(Of MailGroupsRow)

        Private columnUniqueID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "MailGroups"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As MailGroupsRow
            Get
                Return CType(Me.Rows(index), MailGroupsRow)
            End Get
        End Property

        Public Overloads Sub AddMailGroupsRow(ByVal row As MailGroupsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByUniqueID(ByVal UniqueID As Integer) As MailGroupsRow
            Return CType(Me.Rows.Find(New Object() {UniqueID}), MailGroupsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MailGroupsDataTable = CType(MyBase.Clone(), MailGroupsDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MailGroupsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
        End Sub

        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
        End Sub

        Public Function NewMailGroupsRow() As MailGroupsRow
            Return CType(Me.NewRow(), MailGroupsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MailGroupsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MailGroupsRow)
        End Function

    End Class

    Partial Public Class MailGroupsRow
        Inherits Global.System.Data.DataRow

        Private tableMailGroups As MailGroupsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMailGroups = CType(Me.Table, MailGroupsDataTable)
        End Sub

        Public Property [UniqueID]() As Integer
            Get
                Return CType(Me(Me.tableMailGroups.UniqueIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableMailGroups.UniqueIDColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class POItemsDataTable
        Inherits Global.System.Data.TypedTableBase(Of POItemsRow)

        Private columnUniqueID As Global.System.Data.DataColumn
        Private columnPODate As Global.System.Data.DataColumn
        Private columnItemNo1 As Global.System.Data.DataColumn
        Private columnInvoiceNo As Global.System.Data.DataColumn
        Private columnPropCnt As Global.System.Data.DataColumn
        Private columnCatCnt As Global.System.Data.DataColumn
        Private columnUnitType As Global.System.Data.DataColumn
        Private columnPartNo As Global.System.Data.DataColumn
        Private columnPartRef As Global.System.Data.DataColumn
        Private columnDateReceived As Global.System.Data.DataColumn
        Private columnInvoiced As Global.System.Data.DataColumn
        Private columnItemNo As Global.System.Data.DataColumn
        Private columnItemID As Global.System.Data.DataColumn
        Private columnPO_ID As Global.System.Data.DataColumn
        Private columnPartID As Global.System.Data.DataColumn
        Private columnQty As Global.System.Data.DataColumn
        Private columnQtyReceived As Global.System.Data.DataColumn
        Private columnUnitPrice As Global.System.Data.DataColumn
        Private columnCompleted As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnAccount As Global.System.Data.DataColumn
        Private columnClientCnt As Global.System.Data.DataColumn
        Private columnTaskCnt As Global.System.Data.DataColumn
        Private columnCostTaxes As Global.System.Data.DataColumn
        Private columnCostFreight As Global.System.Data.DataColumn
        Private columnCostOther As Global.System.Data.DataColumn
        Private columnComments As Global.System.Data.DataColumn
        Private columnReqNotes As Global.System.Data.DataColumn
        Private columnCostTotal As Global.System.Data.DataColumn
        Private columnDate As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "POItems"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property

        Public ReadOnly Property PODateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPODate
            End Get
        End Property

        Public ReadOnly Property ItemNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo1
            End Get
        End Property

        Public ReadOnly Property InvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property

        Public ReadOnly Property PropCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropCnt
            End Get
        End Property

        Public ReadOnly Property CatCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatCnt
            End Get
        End Property

        Public ReadOnly Property UnitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitType
            End Get
        End Property

        Public ReadOnly Property PartNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartNo
            End Get
        End Property

        Public ReadOnly Property PartRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartRef
            End Get
        End Property

        Public ReadOnly Property DateReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateReceived
            End Get
        End Property

        Public ReadOnly Property InvoicedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiced
            End Get
        End Property

        Public ReadOnly Property ItemNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemNo
            End Get
        End Property

        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property

        Public ReadOnly Property PO_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPO_ID
            End Get
        End Property

        Public ReadOnly Property PartIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartID
            End Get
        End Property

        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property

        Public ReadOnly Property QtyReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyReceived
            End Get
        End Property

        Public ReadOnly Property UnitPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitPrice
            End Get
        End Property

        Public ReadOnly Property CompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompleted
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public ReadOnly Property AccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount
            End Get
        End Property

        Public ReadOnly Property ClientCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCnt
            End Get
        End Property

        Public ReadOnly Property TaskCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskCnt
            End Get
        End Property

        Public ReadOnly Property CostTaxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostTaxes
            End Get
        End Property

        Public ReadOnly Property CostFreightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostFreight
            End Get
        End Property

        Public ReadOnly Property CostOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostOther
            End Get
        End Property

        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property

        Public ReadOnly Property ReqNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqNotes
            End Get
        End Property

        Public ReadOnly Property CostTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostTotal
            End Get
        End Property

        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As POItemsRow
            Get
                Return CType(Me.Rows(index), POItemsRow)
            End Get
        End Property

        Public Overloads Sub AddPOItemsRow(ByVal row As POItemsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByUniqueID(ByVal UniqueID As Integer) As POItemsRow
            Return CType(Me.Rows.Find(New Object() {UniqueID}), POItemsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As POItemsDataTable = CType(MyBase.Clone(), POItemsDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New POItemsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnPODate = MyBase.Columns("PODate")
            Me.columnItemNo1 = MyBase.Columns("ItemNo1")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnPropCnt = MyBase.Columns("PropCnt")
            Me.columnCatCnt = MyBase.Columns("CatCnt")
            Me.columnUnitType = MyBase.Columns("UnitType")
            Me.columnPartNo = MyBase.Columns("PartNo")
            Me.columnPartRef = MyBase.Columns("PartRef")
            Me.columnDateReceived = MyBase.Columns("DateReceived")
            Me.columnInvoiced = MyBase.Columns("Invoiced")
            Me.columnItemNo = MyBase.Columns("ItemNo")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnPO_ID = MyBase.Columns("PO_ID")
            Me.columnPartID = MyBase.Columns("PartID")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnQtyReceived = MyBase.Columns("QtyReceived")
            Me.columnUnitPrice = MyBase.Columns("UnitPrice")
            Me.columnCompleted = MyBase.Columns("Completed")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAccount = MyBase.Columns("Account")
            Me.columnClientCnt = MyBase.Columns("ClientCnt")
            Me.columnTaskCnt = MyBase.Columns("TaskCnt")
            Me.columnCostTaxes = MyBase.Columns("CostTaxes")
            Me.columnCostFreight = MyBase.Columns("CostFreight")
            Me.columnCostOther = MyBase.Columns("CostOther")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnReqNotes = MyBase.Columns("ReqNotes")
            Me.columnCostTotal = MyBase.Columns("CostTotal")
            Me.columnDate = MyBase.Columns("Date")
        End Sub

        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.columnPODate = New Global.System.Data.DataColumn("PODate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPODate)
            Me.columnItemNo1 = New Global.System.Data.DataColumn("ItemNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo1)
            Me.columnInvoiceNo = New Global.System.Data.DataColumn("InvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNo)
            Me.columnPropCnt = New Global.System.Data.DataColumn("PropCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropCnt)
            Me.columnCatCnt = New Global.System.Data.DataColumn("CatCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCatCnt)
            Me.columnUnitType = New Global.System.Data.DataColumn("UnitType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitType)
            Me.columnPartNo = New Global.System.Data.DataColumn("PartNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartNo)
            Me.columnPartRef = New Global.System.Data.DataColumn("PartRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartRef)
            Me.columnDateReceived = New Global.System.Data.DataColumn("DateReceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReceived)
            Me.columnInvoiced = New Global.System.Data.DataColumn("Invoiced", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiced)
            Me.columnItemNo = New Global.System.Data.DataColumn("ItemNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNo)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnPO_ID = New Global.System.Data.DataColumn("PO_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPO_ID)
            Me.columnPartID = New Global.System.Data.DataColumn("PartID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartID)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnQtyReceived = New Global.System.Data.DataColumn("QtyReceived", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyReceived)
            Me.columnUnitPrice = New Global.System.Data.DataColumn("UnitPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitPrice)
            Me.columnCompleted = New Global.System.Data.DataColumn("Completed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompleted)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAccount = New Global.System.Data.DataColumn("Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount)
            Me.columnClientCnt = New Global.System.Data.DataColumn("ClientCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCnt)
            Me.columnTaskCnt = New Global.System.Data.DataColumn("TaskCnt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskCnt)
            Me.columnCostTaxes = New Global.System.Data.DataColumn("CostTaxes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostTaxes)
            Me.columnCostFreight = New Global.System.Data.DataColumn("CostFreight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFreight)
            Me.columnCostOther = New Global.System.Data.DataColumn("CostOther", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostOther)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnReqNotes = New Global.System.Data.DataColumn("ReqNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqNotes)
            Me.columnCostTotal = New Global.System.Data.DataColumn("CostTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostTotal)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
        End Sub

        Public Function NewPOItemsRow() As POItemsRow
            Return CType(Me.NewRow(), POItemsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New POItemsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(POItemsRow)
        End Function

    End Class

    Partial Public Class POItemsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePOItems = CType(Me.Table, POItemsDataTable)
        End Sub

        Public Property [UniqueID]() As Integer
            Get
                Return CType(Me(Me.tablePOItems.UniqueIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePOItems.UniqueIDColumn) = value
            End Set
        End Property

        Public Property [PODate]() As Date
            Get
                Try
                    Return CType(Me(Me.tablePOItems.PODateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PODate' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablePOItems.PODateColumn) = value
            End Set
        End Property

        Public Function IsPODateNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.PODateColumn)
        End Function

        Public Property [ItemNo1]() As String
            Get
                Try
                    Return CType(Me(Me.tablePOItems.ItemNo1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNo1' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePOItems.ItemNo1Column) = value
            End Set
        End Property

        Public Property [InvoiceNo]() As String
            Get
                Try
                    Return CType(Me(Me.tablePOItems.InvoiceNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceNo' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePOItems.InvoiceNoColumn) = value
            End Set
        End Property

        Public Property [PropCnt]() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePOItems.PropCntColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PropCnt' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePOItems.PropCntColumn) = value
            End Set
        End Property

        Public Function IsPropCntNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.PropCntColumn)
        End Function

        Public Sub SetPropCntNull()
            Me(Me.tablePOItems.PropCntColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [CatCnt]() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePOItems.CatCntColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CatCnt' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePOItems.CatCntColumn) = value
            End Set
        End Property

        Public Function IsCatCntNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.CatCntColumn)
        End Function

        Public Sub SetCatCntNull()
            Me(Me.tablePOItems.CatCntColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [UnitType]() As String
            Get
                Try
                    Return CType(Me(Me.tablePOItems.UnitTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitType' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePOItems.UnitTypeColumn) = value
            End Set
        End Property

        Public Function IsUnitTypeNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.UnitTypeColumn)
        End Function

        Public Sub SetUnitTypeNull()
            Me(Me.tablePOItems.UnitTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [PartNo]() As String
            Get
                Try
                    Return CType(Me(Me.tablePOItems.PartNoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartNo' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePOItems.PartNoColumn) = value
            End Set
        End Property

        Public Function IsPartNoNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.PartNoColumn)
        End Function

        Public Sub SetPartNoNull()
            Me(Me.tablePOItems.PartNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [PartRef]() As String
            Get
                Try
                    Return CType(Me(Me.tablePOItems.PartRefColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartRef' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePOItems.PartRefColumn) = value
            End Set
        End Property

        Public Function IsPartRefNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.PartRefColumn)
        End Function

        Public Sub SetPartRefNull()
            Me(Me.tablePOItems.PartRefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [DateReceived]() As Date
            Get
                Try
                    Return CType(Me(Me.tablePOItems.DateReceivedColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateReceived' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablePOItems.DateReceivedColumn) = value
            End Set
        End Property

        Public Function IsDateReceivedNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.DateReceivedColumn)
        End Function

        Public Sub SetDateReceivedNull()
            Me(Me.tablePOItems.DateReceivedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Invoiced]() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablePOItems.InvoicedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invoiced' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablePOItems.InvoicedColumn) = value
            End Set
        End Property

        Public Function IsInvoicedNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.InvoicedColumn)
        End Function

        Public Sub SetInvoicedNull()
            Me(Me.tablePOItems.InvoicedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [ItemNo]() As Short
            Get
                Try
                    Return CType(Me(Me.tablePOItems.ItemNoColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemNo' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tablePOItems.ItemNoColumn) = value
            End Set
        End Property

        Public Function IsItemNoNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.ItemNoColumn)
        End Function

        Public Sub SetItemNoNull()
            Me(Me.tablePOItems.ItemNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [ItemID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePOItems.ItemIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePOItems.ItemIDColumn) = value
            End Set
        End Property

        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.ItemIDColumn)
        End Function

        Public Sub SetItemIDNull()
            Me(Me.tablePOItems.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [PO_ID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePOItems.PO_IDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PO_ID' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePOItems.PO_IDColumn) = value
            End Set
        End Property

        Public Function IsPO_IDNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.PO_IDColumn)
        End Function

        Public Sub SetPO_IDNull()
            Me(Me.tablePOItems.PO_IDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [PartID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePOItems.PartIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartID' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePOItems.PartIDColumn) = value
            End Set
        End Property

        Public Function IsPartIDNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.PartIDColumn)
        End Function

        Public Sub SetPartIDNull()
            Me(Me.tablePOItems.PartIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Qty]() As Short
            Get
                Try
                    Return CType(Me(Me.tablePOItems.QtyColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tablePOItems.QtyColumn) = value
            End Set
        End Property

        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.QtyColumn)
        End Function

        Public Sub SetQtyNull()
            Me(Me.tablePOItems.QtyColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [QtyReceived]() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePOItems.QtyReceivedColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyReceived' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePOItems.QtyReceivedColumn) = value
            End Set
        End Property

        Public Function IsQtyReceivedNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.QtyReceivedColumn)
        End Function

        Public Sub SetQtyReceivedNull()
            Me(Me.tablePOItems.QtyReceivedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [UnitPrice]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePOItems.UnitPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitPrice' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePOItems.UnitPriceColumn) = value
            End Set
        End Property

        Public Function IsUnitPriceNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.UnitPriceColumn)
        End Function

        Public Sub SetUnitPriceNull()
            Me(Me.tablePOItems.UnitPriceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Completed]() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablePOItems.CompletedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Completed' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablePOItems.CompletedColumn) = value
            End Set
        End Property

        Public Function IsCompletedNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.CompletedColumn)
        End Function

        Public Sub SetCompletedNull()
            Me(Me.tablePOItems.CompletedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Description]() As String
            Get
                Try
                    Return CType(Me(Me.tablePOItems.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePOItems.DescriptionColumn) = value
            End Set
        End Property

        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.DescriptionColumn)
        End Function

        Public Sub SetDescriptionNull()
            Me(Me.tablePOItems.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Account]() As String
            Get
                Try
                    Return CType(Me(Me.tablePOItems.AccountColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePOItems.AccountColumn) = value
            End Set
        End Property

        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.AccountColumn)
        End Function

        Public Sub SetAccountNull()
            Me(Me.tablePOItems.AccountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [ClientCnt]() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePOItems.ClientCntColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCnt' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePOItems.ClientCntColumn) = value
            End Set
        End Property

        Public Function IsClientCntNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.ClientCntColumn)
        End Function

        Public Sub SetClientCntNull()
            Me(Me.tablePOItems.ClientCntColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [TaskCnt]() As Integer
            Get
                Try
                    Return CType(Me(Me.tablePOItems.TaskCntColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskCnt' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePOItems.TaskCntColumn) = value
            End Set
        End Property

        Public Function IsTaskCntNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.TaskCntColumn)
        End Function

        Public Sub SetTaskCntNull()
            Me(Me.tablePOItems.TaskCntColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [CostTaxes]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePOItems.CostTaxesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostTaxes' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePOItems.CostTaxesColumn) = value
            End Set
        End Property

        Public Function IsCostTaxesNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.CostTaxesColumn)
        End Function

        Public Sub SetCostTaxesNull()
            Me(Me.tablePOItems.CostTaxesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [CostFreight]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePOItems.CostFreightColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostFreight' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePOItems.CostFreightColumn) = value
            End Set
        End Property

        Public Function IsCostFreightNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.CostFreightColumn)
        End Function

        Public Sub SetCostFreightNull()
            Me(Me.tablePOItems.CostFreightColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [CostOther]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePOItems.CostOtherColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostOther' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePOItems.CostOtherColumn) = value
            End Set
        End Property

        Public Function IsCostOtherNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.CostOtherColumn)
        End Function

        Public Sub SetCostOtherNull()
            Me(Me.tablePOItems.CostOtherColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Comments]() As String
            Get
                Try
                    Return CType(Me(Me.tablePOItems.CommentsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePOItems.CommentsColumn) = value
            End Set
        End Property

        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.CommentsColumn)
        End Function

        Public Sub SetCommentsNull()
            Me(Me.tablePOItems.CommentsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [ReqNotes]() As String
            Get
                Try
                    Return CType(Me(Me.tablePOItems.ReqNotesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqNotes' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePOItems.ReqNotesColumn) = value
            End Set
        End Property

        Public Function IsReqNotesNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.ReqNotesColumn)
        End Function

        Public Sub SetReqNotesNull()
            Me(Me.tablePOItems.ReqNotesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [CostTotal]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePOItems.CostTotalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostTotal' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePOItems.CostTotalColumn) = value
            End Set
        End Property

        Public Function IsCostTotalNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.CostTotalColumn)
        End Function

        Public Sub SetCostTotalNull()
            Me(Me.tablePOItems.CostTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Date]() As Date
            Get
                Try
                    Return CType(Me(Me.tablePOItems.DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'POItems' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablePOItems.DateColumn) = value
            End Set
        End Property

        Public Function IsDateNull() As Boolean
            Return Me.IsNull(Me.tablePOItems.DateColumn)
        End Function

        Public Sub SetDateNull()
            Me(Me.tablePOItems.DateColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class POQuickDataTable
        Inherits Global.System.Data.TypedTableBase(Of POQuickRow)

        Private columnAssignID As Global.System.Data.DataColumn
        Private columnItemType As Global.System.Data.DataColumn
        Private columnQItem As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "POQuick"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As POQuickRow
            Get
                Return CType(Me.Rows(index), POQuickRow)
            End Get
        End Property

        Public Overloads Sub AddPOQuickRow(ByVal row As POQuickRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByAssignID(ByVal AssignID As Integer) As POQuickRow
            Return CType(Me.Rows.Find(New Object() {AssignID}), POQuickRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As POQuickDataTable = CType(MyBase.Clone(), POQuickDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New POQuickDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAssignID = MyBase.Columns("AssignID")
            Me.columnItemType = MyBase.Columns("ItemType")
            Me.columnQItem = MyBase.Columns("QItem")
        End Sub

        Private Sub InitClass()
            Me.columnAssignID = New Global.System.Data.DataColumn("AssignID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssignID)
            Me.columnItemType = New Global.System.Data.DataColumn("ItemType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemType)
            Me.columnQItem = New Global.System.Data.DataColumn("QItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQItem)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAssignID}, True))
            Me.columnAssignID.AutoIncrement = True
            Me.columnAssignID.AutoIncrementSeed = -1
            Me.columnAssignID.AutoIncrementStep = -1
            Me.columnAssignID.AllowDBNull = False
            Me.columnAssignID.Unique = True
        End Sub

        Public Function NewPOQuickRow() As POQuickRow
            Return CType(Me.NewRow(), POQuickRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New POQuickRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(POQuickRow)
        End Function

    End Class

    Partial Public Class POQuickRow
        Inherits Global.System.Data.DataRow

    End Class

    Partial Public Class POSetupDataTable
        Inherits Global.System.Data.TypedTableBase(Of POSetupRow)

        Private columnSetupID As Global.System.Data.DataColumn
        Private columnWarnPrintDuplicates As Global.System.Data.DataColumn
        Private columnUser1 As Global.System.Data.DataColumn
        Private columnUser2 As Global.System.Data.DataColumn
        Private columnUser3 As Global.System.Data.DataColumn
        Private columnUser4 As Global.System.Data.DataColumn
        Private columnPOOptions As Global.System.Data.DataColumn
        Private columnPODocStyle As Global.System.Data.DataColumn
        Private columnPOBackColor As Global.System.Data.DataColumn
        Private columnPOOrientation As Global.System.Data.DataColumn
        Private columnPOPrintLine1 As Global.System.Data.DataColumn
        Private columnPOPrintLine2 As Global.System.Data.DataColumn
        Private columnPOPrintLine3 As Global.System.Data.DataColumn
        Private columnPOBorderVendor As Global.System.Data.DataColumn
        Private columnPOBorderItems As Global.System.Data.DataColumn
        Private columnPOBorderInfoLines As Global.System.Data.DataColumn
        Private columnPOUseColor As Global.System.Data.DataColumn
        Private columnReqBackColor As Global.System.Data.DataColumn
        Private columnReqOrientation As Global.System.Data.DataColumn
        Private columnReqPrintUser As Global.System.Data.DataColumn
        Private columnReqUseBorders As Global.System.Data.DataColumn
        Private columnReqUseColor As Global.System.Data.DataColumn
        Private columnQuoteUseColor As Global.System.Data.DataColumn
        Private columnQuoteColor As Global.System.Data.DataColumn
        Private columnDefaultBuyerUID As Global.System.Data.DataColumn
        Private columnPOForeColor As Global.System.Data.DataColumn
        Private columnReqForeColor As Global.System.Data.DataColumn
        Private columnQuoteForeColor As Global.System.Data.DataColumn
        Private columnPOPntConditions As Global.System.Data.DataColumn
        Private columnReqPntConditions As Global.System.Data.DataColumn
        Private columnConditions As Global.System.Data.DataColumn
        Private columnCompany As Global.System.Data.DataColumn
        Private columnAddress1 As Global.System.Data.DataColumn
        Private columnAddress2 As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnState As Global.System.Data.DataColumn
        Private columnZipCode As Global.System.Data.DataColumn
        Private columnNextPO As Global.System.Data.DataColumn
        Private columnPhoneNo As Global.System.Data.DataColumn
        Private columnFaxNo As Global.System.Data.DataColumn
        Private columnPOComments As Global.System.Data.DataColumn
        Private columnShipTo As Global.System.Data.DataColumn
        Private columnTaxRate As Global.System.Data.DataColumn
        Private columnUsePOPrefix As Global.System.Data.DataColumn
        Private columnUseTaxes As Global.System.Data.DataColumn
        Private columnUseEmail As Global.System.Data.DataColumn
        Private columnEMailTo As Global.System.Data.DataColumn
        Private columnReqControl As Global.System.Data.DataColumn
        Private columnPOControl As Global.System.Data.DataColumn
        Private columnUseISO As Global.System.Data.DataColumn
        Private columnUsePOApproval As Global.System.Data.DataColumn
        Private columnApprovalText As Global.System.Data.DataColumn
        Private columnUseApproval As Global.System.Data.DataColumn
        Private columnPrintPartsID As Global.System.Data.DataColumn
        Private columnPrintCustom As Global.System.Data.DataColumn
        Private columnPrintLandscape As Global.System.Data.DataColumn
        Private columnIncludeRef As Global.System.Data.DataColumn
        Private columnISOReqs As Global.System.Data.DataColumn
        Private columnISOPOS As Global.System.Data.DataColumn
        Private columnReqComments As Global.System.Data.DataColumn
        Private columnPrintAcctInfo As Global.System.Data.DataColumn
        Private columnPrintUnits As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "POSetup"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property SetupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetupID
            End Get
        End Property

        Public ReadOnly Property WarnPrintDuplicatesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWarnPrintDuplicates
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

        Public ReadOnly Property POOptionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOOptions
            End Get
        End Property

        Public ReadOnly Property PODocStyleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPODocStyle
            End Get
        End Property

        Public ReadOnly Property POBackColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOBackColor
            End Get
        End Property

        Public ReadOnly Property POOrientationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOOrientation
            End Get
        End Property

        Public ReadOnly Property POPrintLine1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPrintLine1
            End Get
        End Property

        Public ReadOnly Property POPrintLine2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPrintLine2
            End Get
        End Property

        Public ReadOnly Property POPrintLine3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPrintLine3
            End Get
        End Property

        Public ReadOnly Property POBorderVendorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOBorderVendor
            End Get
        End Property

        Public ReadOnly Property POBorderItemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOBorderItems
            End Get
        End Property

        Public ReadOnly Property POBorderInfoLinesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOBorderInfoLines
            End Get
        End Property

        Public ReadOnly Property POUseColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOUseColor
            End Get
        End Property

        Public ReadOnly Property ReqBackColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqBackColor
            End Get
        End Property

        Public ReadOnly Property ReqOrientationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqOrientation
            End Get
        End Property

        Public ReadOnly Property ReqPrintUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqPrintUser
            End Get
        End Property

        Public ReadOnly Property ReqUseBordersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqUseBorders
            End Get
        End Property

        Public ReadOnly Property ReqUseColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqUseColor
            End Get
        End Property

        Public ReadOnly Property QuoteUseColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuoteUseColor
            End Get
        End Property

        Public ReadOnly Property QuoteColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuoteColor
            End Get
        End Property

        Public ReadOnly Property DefaultBuyerUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultBuyerUID
            End Get
        End Property

        Public ReadOnly Property POForeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOForeColor
            End Get
        End Property

        Public ReadOnly Property ReqForeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqForeColor
            End Get
        End Property

        Public ReadOnly Property QuoteForeColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuoteForeColor
            End Get
        End Property

        Public ReadOnly Property POPntConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPntConditions
            End Get
        End Property

        Public ReadOnly Property ReqPntConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqPntConditions
            End Get
        End Property

        Public ReadOnly Property ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConditions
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

        Public ReadOnly Property NextPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNextPO
            End Get
        End Property

        Public ReadOnly Property PhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneNo
            End Get
        End Property

        Public ReadOnly Property FaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxNo
            End Get
        End Property

        Public ReadOnly Property POCommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOComments
            End Get
        End Property

        Public ReadOnly Property ShipToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipTo
            End Get
        End Property

        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property

        Public ReadOnly Property UsePOPrefixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePOPrefix
            End Get
        End Property

        Public ReadOnly Property UseTaxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseTaxes
            End Get
        End Property

        Public ReadOnly Property UseEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseEmail
            End Get
        End Property

        Public ReadOnly Property EMailToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMailTo
            End Get
        End Property

        Public ReadOnly Property ReqControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqControl
            End Get
        End Property

        Public ReadOnly Property POControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOControl
            End Get
        End Property

        Public ReadOnly Property UseISOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseISO
            End Get
        End Property

        Public ReadOnly Property UsePOApprovalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsePOApproval
            End Get
        End Property

        Public ReadOnly Property ApprovalTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalText
            End Get
        End Property

        Public ReadOnly Property UseApprovalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseApproval
            End Get
        End Property

        Public ReadOnly Property PrintPartsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintPartsID
            End Get
        End Property

        Public ReadOnly Property PrintCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintCustom
            End Get
        End Property

        Public ReadOnly Property PrintLandscapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintLandscape
            End Get
        End Property

        Public ReadOnly Property IncludeRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncludeRef
            End Get
        End Property

        Public ReadOnly Property ISOReqsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISOReqs
            End Get
        End Property

        Public ReadOnly Property ISOPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISOPOS
            End Get
        End Property

        Public ReadOnly Property ReqCommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqComments
            End Get
        End Property

        Public ReadOnly Property PrintAcctInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintAcctInfo
            End Get
        End Property

        Public ReadOnly Property PrintUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintUnits
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As POSetupRow
            Get
                Return CType(Me.Rows(index), POSetupRow)
            End Get
        End Property

        Public Overloads Sub AddPOSetupRow(ByVal row As POSetupRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindBySetupID(ByVal SetupID As Integer) As POSetupRow
            Return CType(Me.Rows.Find(New Object() {SetupID}), POSetupRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As POSetupDataTable = CType(MyBase.Clone(), POSetupDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New POSetupDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSetupID = MyBase.Columns("SetupID")
            Me.columnWarnPrintDuplicates = MyBase.Columns("WarnPrintDuplicates")
            Me.columnUser1 = MyBase.Columns("User1")
            Me.columnUser2 = MyBase.Columns("User2")
            Me.columnUser3 = MyBase.Columns("User3")
            Me.columnUser4 = MyBase.Columns("User4")
            Me.columnPOOptions = MyBase.Columns("POOptions")
            Me.columnPODocStyle = MyBase.Columns("PODocStyle")
            Me.columnPOBackColor = MyBase.Columns("POBackColor")
            Me.columnPOOrientation = MyBase.Columns("POOrientation")
            Me.columnPOPrintLine1 = MyBase.Columns("POPrintLine1")
            Me.columnPOPrintLine2 = MyBase.Columns("POPrintLine2")
            Me.columnPOPrintLine3 = MyBase.Columns("POPrintLine3")
            Me.columnPOBorderVendor = MyBase.Columns("POBorderVendor")
            Me.columnPOBorderItems = MyBase.Columns("POBorderItems")
            Me.columnPOBorderInfoLines = MyBase.Columns("POBorderInfoLines")
            Me.columnPOUseColor = MyBase.Columns("POUseColor")
            Me.columnReqBackColor = MyBase.Columns("ReqBackColor")
            Me.columnReqOrientation = MyBase.Columns("ReqOrientation")
            Me.columnReqPrintUser = MyBase.Columns("ReqPrintUser")
            Me.columnReqUseBorders = MyBase.Columns("ReqUseBorders")
            Me.columnReqUseColor = MyBase.Columns("ReqUseColor")
            Me.columnQuoteUseColor = MyBase.Columns("QuoteUseColor")
            Me.columnQuoteColor = MyBase.Columns("QuoteColor")
            Me.columnDefaultBuyerUID = MyBase.Columns("DefaultBuyerUID")
            Me.columnPOForeColor = MyBase.Columns("POForeColor")
            Me.columnReqForeColor = MyBase.Columns("ReqForeColor")
            Me.columnQuoteForeColor = MyBase.Columns("QuoteForeColor")
            Me.columnPOPntConditions = MyBase.Columns("POPntConditions")
            Me.columnReqPntConditions = MyBase.Columns("ReqPntConditions")
            Me.columnConditions = MyBase.Columns("Conditions")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnNextPO = MyBase.Columns("NextPO")
            Me.columnPhoneNo = MyBase.Columns("PhoneNo")
            Me.columnFaxNo = MyBase.Columns("FaxNo")
            Me.columnPOComments = MyBase.Columns("POComments")
            Me.columnShipTo = MyBase.Columns("ShipTo")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnUsePOPrefix = MyBase.Columns("UsePOPrefix")
            Me.columnUseTaxes = MyBase.Columns("UseTaxes")
            Me.columnUseEmail = MyBase.Columns("UseEmail")
            Me.columnEMailTo = MyBase.Columns("EMailTo")
            Me.columnReqControl = MyBase.Columns("ReqControl")
            Me.columnPOControl = MyBase.Columns("POControl")
            Me.columnUseISO = MyBase.Columns("UseISO")
            Me.columnUsePOApproval = MyBase.Columns("UsePOApproval")
            Me.columnApprovalText = MyBase.Columns("ApprovalText")
            Me.columnUseApproval = MyBase.Columns("UseApproval")
            Me.columnPrintPartsID = MyBase.Columns("PrintPartsID")
            Me.columnPrintCustom = MyBase.Columns("PrintCustom")
            Me.columnPrintLandscape = MyBase.Columns("PrintLandscape")
            Me.columnIncludeRef = MyBase.Columns("IncludeRef")
            Me.columnISOReqs = MyBase.Columns("ISOReqs")
            Me.columnISOPOS = MyBase.Columns("ISOPOS")
            Me.columnReqComments = MyBase.Columns("ReqComments")
            Me.columnPrintAcctInfo = MyBase.Columns("PrintAcctInfo")
            Me.columnPrintUnits = MyBase.Columns("PrintUnits")
        End Sub

        Private Sub InitClass()
            Me.columnSetupID = New Global.System.Data.DataColumn("SetupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetupID)
            Me.columnWarnPrintDuplicates = New Global.System.Data.DataColumn("WarnPrintDuplicates", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarnPrintDuplicates)
            Me.columnUser1 = New Global.System.Data.DataColumn("User1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser1)
            Me.columnUser2 = New Global.System.Data.DataColumn("User2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser2)
            Me.columnUser3 = New Global.System.Data.DataColumn("User3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser3)
            Me.columnUser4 = New Global.System.Data.DataColumn("User4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser4)
            Me.columnPOOptions = New Global.System.Data.DataColumn("POOptions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOOptions)
            Me.columnPODocStyle = New Global.System.Data.DataColumn("PODocStyle", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPODocStyle)
            Me.columnPOBackColor = New Global.System.Data.DataColumn("POBackColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOBackColor)
            Me.columnPOOrientation = New Global.System.Data.DataColumn("POOrientation", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOOrientation)
            Me.columnPOPrintLine1 = New Global.System.Data.DataColumn("POPrintLine1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPrintLine1)
            Me.columnPOPrintLine2 = New Global.System.Data.DataColumn("POPrintLine2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPrintLine2)
            Me.columnPOPrintLine3 = New Global.System.Data.DataColumn("POPrintLine3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPrintLine3)
            Me.columnPOBorderVendor = New Global.System.Data.DataColumn("POBorderVendor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOBorderVendor)
            Me.columnPOBorderItems = New Global.System.Data.DataColumn("POBorderItems", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOBorderItems)
            Me.columnPOBorderInfoLines = New Global.System.Data.DataColumn("POBorderInfoLines", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOBorderInfoLines)
            Me.columnPOUseColor = New Global.System.Data.DataColumn("POUseColor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOUseColor)
            Me.columnReqBackColor = New Global.System.Data.DataColumn("ReqBackColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqBackColor)
            Me.columnReqOrientation = New Global.System.Data.DataColumn("ReqOrientation", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqOrientation)
            Me.columnReqPrintUser = New Global.System.Data.DataColumn("ReqPrintUser", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqPrintUser)
            Me.columnReqUseBorders = New Global.System.Data.DataColumn("ReqUseBorders", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqUseBorders)
            Me.columnReqUseColor = New Global.System.Data.DataColumn("ReqUseColor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqUseColor)
            Me.columnQuoteUseColor = New Global.System.Data.DataColumn("QuoteUseColor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuoteUseColor)
            Me.columnQuoteColor = New Global.System.Data.DataColumn("QuoteColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuoteColor)
            Me.columnDefaultBuyerUID = New Global.System.Data.DataColumn("DefaultBuyerUID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultBuyerUID)
            Me.columnPOForeColor = New Global.System.Data.DataColumn("POForeColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOForeColor)
            Me.columnReqForeColor = New Global.System.Data.DataColumn("ReqForeColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqForeColor)
            Me.columnQuoteForeColor = New Global.System.Data.DataColumn("QuoteForeColor", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuoteForeColor)
            Me.columnPOPntConditions = New Global.System.Data.DataColumn("POPntConditions", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOPntConditions)
            Me.columnReqPntConditions = New Global.System.Data.DataColumn("ReqPntConditions", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqPntConditions)
            Me.columnConditions = New Global.System.Data.DataColumn("Conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConditions)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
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
            Me.columnNextPO = New Global.System.Data.DataColumn("NextPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextPO)
            Me.columnPhoneNo = New Global.System.Data.DataColumn("PhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNo)
            Me.columnFaxNo = New Global.System.Data.DataColumn("FaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxNo)
            Me.columnPOComments = New Global.System.Data.DataColumn("POComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOComments)
            Me.columnShipTo = New Global.System.Data.DataColumn("ShipTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShipTo)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnUsePOPrefix = New Global.System.Data.DataColumn("UsePOPrefix", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsePOPrefix)
            Me.columnUseTaxes = New Global.System.Data.DataColumn("UseTaxes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseTaxes)
            Me.columnUseEmail = New Global.System.Data.DataColumn("UseEmail", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseEmail)
            Me.columnEMailTo = New Global.System.Data.DataColumn("EMailTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMailTo)
            Me.columnReqControl = New Global.System.Data.DataColumn("ReqControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqControl)
            Me.columnPOControl = New Global.System.Data.DataColumn("POControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOControl)
            Me.columnUseISO = New Global.System.Data.DataColumn("UseISO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseISO)
            Me.columnUsePOApproval = New Global.System.Data.DataColumn("UsePOApproval", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsePOApproval)
            Me.columnApprovalText = New Global.System.Data.DataColumn("ApprovalText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovalText)
            Me.columnUseApproval = New Global.System.Data.DataColumn("UseApproval", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseApproval)
            Me.columnPrintPartsID = New Global.System.Data.DataColumn("PrintPartsID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintPartsID)
            Me.columnPrintCustom = New Global.System.Data.DataColumn("PrintCustom", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintCustom)
            Me.columnPrintLandscape = New Global.System.Data.DataColumn("PrintLandscape", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintLandscape)
            Me.columnIncludeRef = New Global.System.Data.DataColumn("IncludeRef", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncludeRef)
            Me.columnISOReqs = New Global.System.Data.DataColumn("ISOReqs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISOReqs)
            Me.columnISOPOS = New Global.System.Data.DataColumn("ISOPOS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISOPOS)
            Me.columnReqComments = New Global.System.Data.DataColumn("ReqComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqComments)
            Me.columnPrintAcctInfo = New Global.System.Data.DataColumn("PrintAcctInfo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintAcctInfo)
            Me.columnPrintUnits = New Global.System.Data.DataColumn("PrintUnits", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintUnits)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSetupID}, True))
            Me.columnSetupID.AutoIncrement = True
            Me.columnSetupID.AutoIncrementSeed = -1
            Me.columnSetupID.AutoIncrementStep = -1
            Me.columnSetupID.AllowDBNull = False
            Me.columnSetupID.Unique = True
        End Sub

        Public Function NewPOSetupRow() As POSetupRow
            Return CType(Me.NewRow(), POSetupRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New POSetupRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(POSetupRow)
        End Function

    End Class

    Partial Public Class POSetupRow
        Inherits Global.System.Data.DataRow

        Public Function IsWarnPrintDuplicatesNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.WarnPrintDuplicatesColumn)
        End Function

        Public Sub SetWarnPrintDuplicatesNull()
            Me(Me.tablePOSetup.WarnPrintDuplicatesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser1Null() As Boolean
            Return Me.IsNull(Me.tablePOSetup.User1Column)
        End Function

        Public Sub SetUser1Null()
            Me(Me.tablePOSetup.User1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser2Null() As Boolean
            Return Me.IsNull(Me.tablePOSetup.User2Column)
        End Function

        Public Sub SetUser2Null()
            Me(Me.tablePOSetup.User2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser3Null() As Boolean
            Return Me.IsNull(Me.tablePOSetup.User3Column)
        End Function

        Public Sub SetUser3Null()
            Me(Me.tablePOSetup.User3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser4Null() As Boolean
            Return Me.IsNull(Me.tablePOSetup.User4Column)
        End Function

        Public Sub SetUser4Null()
            Me(Me.tablePOSetup.User4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOOptionsNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POOptionsColumn)
        End Function

        Public Sub SetPOOptionsNull()
            Me(Me.tablePOSetup.POOptionsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPODocStyleNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.PODocStyleColumn)
        End Function

        Public Sub SetPODocStyleNull()
            Me(Me.tablePOSetup.PODocStyleColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOBackColorNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POBackColorColumn)
        End Function

        Public Sub SetPOBackColorNull()
            Me(Me.tablePOSetup.POBackColorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOOrientationNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POOrientationColumn)
        End Function

        Public Sub SetPOOrientationNull()
            Me(Me.tablePOSetup.POOrientationColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOPrintLine1Null() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POPrintLine1Column)
        End Function

        Public Sub SetPOPrintLine1Null()
            Me(Me.tablePOSetup.POPrintLine1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOPrintLine2Null() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POPrintLine2Column)
        End Function

        Public Sub SetPOPrintLine2Null()
            Me(Me.tablePOSetup.POPrintLine2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOPrintLine3Null() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POPrintLine3Column)
        End Function

        Public Sub SetPOPrintLine3Null()
            Me(Me.tablePOSetup.POPrintLine3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOBorderVendorNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POBorderVendorColumn)
        End Function

        Public Sub SetPOBorderVendorNull()
            Me(Me.tablePOSetup.POBorderVendorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOBorderItemsNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POBorderItemsColumn)
        End Function

        Public Sub SetPOBorderItemsNull()
            Me(Me.tablePOSetup.POBorderItemsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOBorderInfoLinesNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POBorderInfoLinesColumn)
        End Function

        Public Sub SetPOBorderInfoLinesNull()
            Me(Me.tablePOSetup.POBorderInfoLinesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOUseColorNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POUseColorColumn)
        End Function

        Public Sub SetPOUseColorNull()
            Me(Me.tablePOSetup.POUseColorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReqBackColorNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.ReqBackColorColumn)
        End Function

        Public Sub SetReqBackColorNull()
            Me(Me.tablePOSetup.ReqBackColorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReqOrientationNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.ReqOrientationColumn)
        End Function

        Public Sub SetReqOrientationNull()
            Me(Me.tablePOSetup.ReqOrientationColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReqPrintUserNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.ReqPrintUserColumn)
        End Function

        Public Sub SetReqPrintUserNull()
            Me(Me.tablePOSetup.ReqPrintUserColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReqUseBordersNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.ReqUseBordersColumn)
        End Function

        Public Sub SetReqUseBordersNull()
            Me(Me.tablePOSetup.ReqUseBordersColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReqUseColorNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.ReqUseColorColumn)
        End Function

        Public Sub SetReqUseColorNull()
            Me(Me.tablePOSetup.ReqUseColorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsQuoteUseColorNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.QuoteUseColorColumn)
        End Function

        Public Sub SetQuoteUseColorNull()
            Me(Me.tablePOSetup.QuoteUseColorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsQuoteColorNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.QuoteColorColumn)
        End Function

        Public Sub SetQuoteColorNull()
            Me(Me.tablePOSetup.QuoteColorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDefaultBuyerUIDNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.DefaultBuyerUIDColumn)
        End Function

        Public Sub SetDefaultBuyerUIDNull()
            Me(Me.tablePOSetup.DefaultBuyerUIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOForeColorNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POForeColorColumn)
        End Function

        Public Sub SetShipToNull()
            Me(Me.tablePOSetup.ShipToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.TaxRateColumn)
        End Function

        Public Sub SetTaxRateNull()
            Me(Me.tablePOSetup.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsePOPrefixNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.UsePOPrefixColumn)
        End Function

        Public Sub SetUsePOPrefixNull()
            Me(Me.tablePOSetup.UsePOPrefixColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUseTaxesNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.UseTaxesColumn)
        End Function

        Public Sub SetUseTaxesNull()
            Me(Me.tablePOSetup.UseTaxesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUseEmailNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.UseEmailColumn)
        End Function

        Public Sub SetUseEmailNull()
            Me(Me.tablePOSetup.UseEmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEMailToNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.EMailToColumn)
        End Function

        Public Sub SetEMailToNull()
            Me(Me.tablePOSetup.EMailToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReqControlNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.ReqControlColumn)
        End Function

        Public Sub SetReqControlNull()
            Me(Me.tablePOSetup.ReqControlColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOControlNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.POControlColumn)
        End Function

        Public Sub SetPOControlNull()
            Me(Me.tablePOSetup.POControlColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUseISONull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.UseISOColumn)
        End Function

        Public Sub SetUseISONull()
            Me(Me.tablePOSetup.UseISOColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsePOApprovalNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.UsePOApprovalColumn)
        End Function

        Public Sub SetUsePOApprovalNull()
            Me(Me.tablePOSetup.UsePOApprovalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsApprovalTextNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.ApprovalTextColumn)
        End Function

        Public Sub SetApprovalTextNull()
            Me(Me.tablePOSetup.ApprovalTextColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUseApprovalNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.UseApprovalColumn)
        End Function

        Public Sub SetUseApprovalNull()
            Me(Me.tablePOSetup.UseApprovalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrintPartsIDNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.PrintPartsIDColumn)
        End Function

        Public Sub SetPrintPartsIDNull()
            Me(Me.tablePOSetup.PrintPartsIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrintCustomNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.PrintCustomColumn)
        End Function

        Public Sub SetPrintCustomNull()
            Me(Me.tablePOSetup.PrintCustomColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrintLandscapeNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.PrintLandscapeColumn)
        End Function

        Public Sub SetPrintLandscapeNull()
            Me(Me.tablePOSetup.PrintLandscapeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIncludeRefNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.IncludeRefColumn)
        End Function

        Public Sub SetIncludeRefNull()
            Me(Me.tablePOSetup.IncludeRefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsISOReqsNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.ISOReqsColumn)
        End Function

        Public Sub SetISOReqsNull()
            Me(Me.tablePOSetup.ISOReqsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsISOPOSNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.ISOPOSColumn)
        End Function

        Public Sub SetISOPOSNull()
            Me(Me.tablePOSetup.ISOPOSColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReqCommentsNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.ReqCommentsColumn)
        End Function

        Public Sub SetReqCommentsNull()
            Me(Me.tablePOSetup.ReqCommentsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrintAcctInfoNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.PrintAcctInfoColumn)
        End Function

        Public Sub SetPrintAcctInfoNull()
            Me(Me.tablePOSetup.PrintAcctInfoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrintUnitsNull() As Boolean
            Return Me.IsNull(Me.tablePOSetup.PrintUnitsColumn)
        End Function

        Public Sub SetPrintUnitsNull()
            Me(Me.tablePOSetup.PrintUnitsColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class ShipToDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShipToRow)

        Private columnUniqueID As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnAddress As Global.System.Data.DataColumn
        Private columnDType As Global.System.Data.DataColumn
        Private columnVendorID As Global.System.Data.DataColumn
        Private columnPONum As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "ShipTo"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property

        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property

        Public ReadOnly Property DTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDType
            End Get
        End Property

        Public ReadOnly Property VendorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorID
            End Get
        End Property

        Public ReadOnly Property PONumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONum
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ShipToRow
            Get
                Return CType(Me.Rows(index), ShipToRow)
            End Get
        End Property

        Public Overloads Sub AddShipToRow(ByVal row As ShipToRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByUniqueID(ByVal UniqueID As Integer) As ShipToRow
            Return CType(Me.Rows.Find(New Object() {UniqueID}), ShipToRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShipToDataTable = CType(MyBase.Clone(), ShipToDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShipToDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnDType = MyBase.Columns("DType")
            Me.columnVendorID = MyBase.Columns("VendorID")
            Me.columnPONum = MyBase.Columns("PONum")
        End Sub

        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnDType = New Global.System.Data.DataColumn("DType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDType)
            Me.columnVendorID = New Global.System.Data.DataColumn("VendorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorID)
            Me.columnPONum = New Global.System.Data.DataColumn("PONum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONum)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
        End Sub

        Public Function NewShipToRow() As ShipToRow
            Return CType(Me.NewRow(), ShipToRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShipToRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShipToRow)
        End Function

    End Class

    Partial Public Class ShipToRow
        Inherits Global.System.Data.DataRow

        Public Property [VendorID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableShipTo.VendorIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendorID' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShipTo.VendorIDColumn) = value
            End Set
        End Property

        Public Function IsVendorIDNull() As Boolean
            Return Me.IsNull(Me.tableShipTo.VendorIDColumn)
        End Function

        Public Sub SetVendorIDNull()
            Me(Me.tableShipTo.VendorIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [PONum]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableShipTo.PONumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PONum' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableShipTo.PONumColumn) = value
            End Set
        End Property

        Public Function IsPONumNull() As Boolean
            Return Me.IsNull(Me.tableShipTo.PONumColumn)
        End Function

        Public Sub SetPONumNull()
            Me(Me.tableShipTo.PONumColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class SpecialDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecialRow)

        Private columnUniqueID As Global.System.Data.DataColumn
        Private columnParentID As Global.System.Data.DataColumn
        Private columnModuleNo As Global.System.Data.DataColumn
        Private columnType As Global.System.Data.DataColumn
        Private columnGroupName As Global.System.Data.DataColumn
        Private columnTitle1 As Global.System.Data.DataColumn
        Private columnTitle2 As Global.System.Data.DataColumn
        Private columnTitle3 As Global.System.Data.DataColumn
        Private columnTitle4 As Global.System.Data.DataColumn
        Private columnTitle5 As Global.System.Data.DataColumn
        Private columnTitle6 As Global.System.Data.DataColumn
        Private columnTitle7 As Global.System.Data.DataColumn
        Private columnTitle8 As Global.System.Data.DataColumn
        Private columnTitle9 As Global.System.Data.DataColumn
        Private columnTitle10 As Global.System.Data.DataColumn
        Private columnField1 As Global.System.Data.DataColumn
        Private columnField2 As Global.System.Data.DataColumn
        Private columnField3 As Global.System.Data.DataColumn
        Private columnField4 As Global.System.Data.DataColumn
        Private columnField5 As Global.System.Data.DataColumn
        Private columnField6 As Global.System.Data.DataColumn
        Private columnField7 As Global.System.Data.DataColumn
        Private columnField8 As Global.System.Data.DataColumn
        Private columnField9 As Global.System.Data.DataColumn
        Private columnField10 As Global.System.Data.DataColumn
        Private columnPrintList As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "Special"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property

        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentID
            End Get
        End Property

        Public ReadOnly Property ModuleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleNo
            End Get
        End Property

        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property

        Public ReadOnly Property GroupNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroupName
            End Get
        End Property

        Public ReadOnly Property Title1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle1
            End Get
        End Property

        Public ReadOnly Property Title2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle2
            End Get
        End Property

        Public ReadOnly Property Title3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle3
            End Get
        End Property

        Public ReadOnly Property Title4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle4
            End Get
        End Property

        Public ReadOnly Property Title5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle5
            End Get
        End Property

        Public ReadOnly Property Title6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle6
            End Get
        End Property

        Public ReadOnly Property Title7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle7
            End Get
        End Property

        Public ReadOnly Property Title8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle8
            End Get
        End Property

        Public ReadOnly Property Title9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle9
            End Get
        End Property

        Public ReadOnly Property Title10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle10
            End Get
        End Property

        Public ReadOnly Property Field1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField1
            End Get
        End Property

        Public ReadOnly Property Field2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField2
            End Get
        End Property

        Public ReadOnly Property Field3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField3
            End Get
        End Property

        Public ReadOnly Property Field4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField4
            End Get
        End Property

        Public ReadOnly Property Field5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField5
            End Get
        End Property

        Public ReadOnly Property Field6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField6
            End Get
        End Property

        Public ReadOnly Property Field7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField7
            End Get
        End Property

        Public ReadOnly Property Field8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField8
            End Get
        End Property

        Public ReadOnly Property Field9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField9
            End Get
        End Property

        Public ReadOnly Property Field10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField10
            End Get
        End Property

        Public ReadOnly Property PrintListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintList
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As SpecialRow
            Get
                Return CType(Me.Rows(index), SpecialRow)
            End Get
        End Property

        Public Overloads Sub AddSpecialRow(ByVal row As SpecialRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByUniqueID(ByVal UniqueID As Integer) As SpecialRow
            Return CType(Me.Rows.Find(New Object() {UniqueID}), SpecialRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SpecialDataTable = CType(MyBase.Clone(), SpecialDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SpecialDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnModuleNo = MyBase.Columns("ModuleNo")
            Me.columnType = MyBase.Columns("Type")
            Me.columnGroupName = MyBase.Columns("GroupName")
            Me.columnTitle1 = MyBase.Columns("Title1")
            Me.columnTitle2 = MyBase.Columns("Title2")
            Me.columnTitle3 = MyBase.Columns("Title3")
            Me.columnTitle4 = MyBase.Columns("Title4")
            Me.columnTitle5 = MyBase.Columns("Title5")
            Me.columnTitle6 = MyBase.Columns("Title6")
            Me.columnTitle7 = MyBase.Columns("Title7")
            Me.columnTitle8 = MyBase.Columns("Title8")
            Me.columnTitle9 = MyBase.Columns("Title9")
            Me.columnTitle10 = MyBase.Columns("Title10")
            Me.columnField1 = MyBase.Columns("Field1")
            Me.columnField2 = MyBase.Columns("Field2")
            Me.columnField3 = MyBase.Columns("Field3")
            Me.columnField4 = MyBase.Columns("Field4")
            Me.columnField5 = MyBase.Columns("Field5")
            Me.columnField6 = MyBase.Columns("Field6")
            Me.columnField7 = MyBase.Columns("Field7")
            Me.columnField8 = MyBase.Columns("Field8")
            Me.columnField9 = MyBase.Columns("Field9")
            Me.columnField10 = MyBase.Columns("Field10")
            Me.columnPrintList = MyBase.Columns("PrintList")
        End Sub

        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnModuleNo = New Global.System.Data.DataColumn("ModuleNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleNo)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnGroupName = New Global.System.Data.DataColumn("GroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupName)
            Me.columnTitle1 = New Global.System.Data.DataColumn("Title1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle1)
            Me.columnTitle2 = New Global.System.Data.DataColumn("Title2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle2)
            Me.columnTitle3 = New Global.System.Data.DataColumn("Title3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle3)
            Me.columnTitle4 = New Global.System.Data.DataColumn("Title4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle4)
            Me.columnTitle5 = New Global.System.Data.DataColumn("Title5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle5)
            Me.columnTitle6 = New Global.System.Data.DataColumn("Title6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle6)
            Me.columnTitle7 = New Global.System.Data.DataColumn("Title7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle7)
            Me.columnTitle8 = New Global.System.Data.DataColumn("Title8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle8)
            Me.columnTitle9 = New Global.System.Data.DataColumn("Title9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle9)
            Me.columnTitle10 = New Global.System.Data.DataColumn("Title10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle10)
            Me.columnField1 = New Global.System.Data.DataColumn("Field1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField1)
            Me.columnField2 = New Global.System.Data.DataColumn("Field2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField2)
            Me.columnField3 = New Global.System.Data.DataColumn("Field3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField3)
            Me.columnField4 = New Global.System.Data.DataColumn("Field4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField4)
            Me.columnField5 = New Global.System.Data.DataColumn("Field5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField5)
            Me.columnField6 = New Global.System.Data.DataColumn("Field6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField6)
            Me.columnField7 = New Global.System.Data.DataColumn("Field7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField7)
            Me.columnField8 = New Global.System.Data.DataColumn("Field8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField8)
            Me.columnField9 = New Global.System.Data.DataColumn("Field9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField9)
            Me.columnField10 = New Global.System.Data.DataColumn("Field10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField10)
            Me.columnPrintList = New Global.System.Data.DataColumn("PrintList", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintList)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
        End Sub

        Public Function NewSpecialRow() As SpecialRow
            Return CType(Me.NewRow(), SpecialRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecialRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecialRow)
        End Function

    End Class

    Partial Public Class SpecialRow
        Inherits Global.System.Data.DataRow

        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableSpecial.GroupNameColumn)
        End Function

        Public Sub SetGroupNameNull()
            Me(Me.tableSpecial.GroupNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTitle1Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Title1Column)
        End Function

        Public Sub SetTitle1Null()
            Me(Me.tableSpecial.Title1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTitle2Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Title2Column)
        End Function

        Public Sub SetTitle2Null()
            Me(Me.tableSpecial.Title2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTitle3Null() As Boolean
            Return Me.IsNull(Me.tableSpecial.Title3Column)
        End Function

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

        Public Function IsPrintListNull() As Boolean
            Return Me.IsNull(Me.tableSpecial.PrintListColumn)
        End Function

        Public Sub SetPrintListNull()
            Me(Me.tableSpecial.PrintListColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class UserFieldsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserFieldsRow)

        Private columnUniqueID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "UserFields"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UserFieldsRow
            Get
                Return CType(Me.Rows(index), UserFieldsRow)
            End Get
        End Property

        Public Overloads Sub AddUserFieldsRow(ByVal row As UserFieldsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByUniqueID(ByVal UniqueID As Integer) As UserFieldsRow
            Return CType(Me.Rows.Find(New Object() {UniqueID}), UserFieldsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserFieldsDataTable = CType(MyBase.Clone(), UserFieldsDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserFieldsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
        End Sub

        Private Sub InitClass()
            Me.columnUniqueID = New Global.System.Data.DataColumn("UniqueID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUniqueID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUniqueID}, True))
            Me.columnUniqueID.AutoIncrement = True
            Me.columnUniqueID.AutoIncrementSeed = -1
            Me.columnUniqueID.AutoIncrementStep = -1
            Me.columnUniqueID.AllowDBNull = False
            Me.columnUniqueID.Unique = True
        End Sub

        Public Function NewUserFieldsRow() As UserFieldsRow
            Return CType(Me.NewRow(), UserFieldsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserFieldsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserFieldsRow)
        End Function

    End Class

    Partial Public Class UserFieldsRow
        Inherits Global.System.Data.DataRow

        Private tableUserFields As UserFieldsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserFields = CType(Me.Table, UserFieldsDataTable)
        End Sub

        Public Property [UniqueID]() As Integer
            Get
                Return CType(Me(Me.tableUserFields.UniqueIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableUserFields.UniqueIDColumn) = value
            End Set
        End Property

    End Class

    Partial Public Class AttachmentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AttachmentsRow)

        Private columnLinks As Global.System.Data.DataColumn
        Private columnParentID As Global.System.Data.DataColumn
        Private columnModuleNo As Global.System.Data.DataColumn
        Private columnLink As Global.System.Data.DataColumn
        Private columnAttType As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnPONum As Global.System.Data.DataColumn
        Private columnModule As Global.System.Data.DataColumn
        Private columnAttachID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "Attachments"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property LinksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinks
            End Get
        End Property

        Public ReadOnly Property ParentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentID
            End Get
        End Property

        Public ReadOnly Property ModuleNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleNo
            End Get
        End Property

        Public ReadOnly Property LinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLink
            End Get
        End Property

        Public ReadOnly Property AttTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttType
            End Get
        End Property

        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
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

        Public ReadOnly Property AttachIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As AttachmentsRow
            Get
                Return CType(Me.Rows(index), AttachmentsRow)
            End Get
        End Property

        Public Overloads Sub AddAttachmentsRow(ByVal row As AttachmentsRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByAttachID(ByVal AttachID As Integer) As AttachmentsRow
            Return CType(Me.Rows.Find(New Object() {AttachID}), AttachmentsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AttachmentsDataTable = CType(MyBase.Clone(), AttachmentsDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AttachmentsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnLinks = MyBase.Columns("Links")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnModuleNo = MyBase.Columns("ModuleNo")
            Me.columnLink = MyBase.Columns("Link")
            Me.columnAttType = MyBase.Columns("AttType")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnPONum = MyBase.Columns("PONum")
            Me.columnModule = MyBase.Columns("Module")
            Me.columnAttachID = MyBase.Columns("AttachID")
        End Sub

        Private Sub InitClass()
            Me.columnLinks = New Global.System.Data.DataColumn("Links", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinks)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnModuleNo = New Global.System.Data.DataColumn("ModuleNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleNo)
            Me.columnLink = New Global.System.Data.DataColumn("Link", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLink)
            Me.columnAttType = New Global.System.Data.DataColumn("AttType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttType)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnPONum = New Global.System.Data.DataColumn("PONum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONum)
            Me.columnModule = New Global.System.Data.DataColumn("Module", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModule)
            Me.columnAttachID = New Global.System.Data.DataColumn("AttachID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAttachID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAttachID}, True))
            Me.columnAttachID.AutoIncrement = True
            Me.columnAttachID.AutoIncrementSeed = -1
            Me.columnAttachID.AutoIncrementStep = -1
            Me.columnAttachID.AllowDBNull = False
            Me.columnAttachID.Unique = True
        End Sub

        Public Function NewAttachmentsRow() As AttachmentsRow
            Return CType(Me.NewRow(), AttachmentsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AttachmentsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AttachmentsRow)
        End Function

    End Class

    Partial Public Class AttachmentsRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAttachments = CType(Me.Table, AttachmentsDataTable)
        End Sub

        Public Property [ParentID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAttachments.ParentIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentID' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAttachments.ParentIDColumn) = value
            End Set
        End Property

        Public Property [ModuleNo]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAttachments.ModuleNoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModuleNo' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAttachments.ModuleNoColumn) = value
            End Set
        End Property

        Public Property [Link]() As String
            Get
                Try
                    Return CType(Me(Me.tableAttachments.LinkColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Link' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAttachments.LinkColumn) = value
            End Set
        End Property

        Public Property [AttType]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAttachments.AttTypeColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttType' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableAttachments.AttTypeColumn) = value
            End Set
        End Property

        Public Property [Description]() As String
            Get
                Try
                    Return CType(Me(Me.tableAttachments.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAttachments.DescriptionColumn) = value
            End Set
        End Property

        Public Property [PONum]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAttachments.PONumColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PONum' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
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
                Try
                    Return CType(Me(Me.tableAttachments.ModuleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAttachments.ModuleColumn) = value
            End Set
        End Property

        Public Function IsModuleNull() As Boolean
            Return Me.IsNull(Me.tableAttachments.ModuleColumn)
        End Function

        Public Sub SetModuleNull()
            Me(Me.tableAttachments.ModuleColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [AttachID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableAttachments.AttachIDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachID' in table 'Attachments' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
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
        Private columnPOPntNotes As Global.System.Data.DataColumn
        Private columnReqPntNotes As Global.System.Data.DataColumn
        Private columnPrintConditions As Global.System.Data.DataColumn
        Private columnAmount As Global.System.Data.DataColumn
        Private columnBalance As Global.System.Data.DataColumn
        Private columnDate As Global.System.Data.DataColumn
        Private columnOldID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "Purchase"
            Me.BeginInit()
            Me.InitClass()
            Me.columnAmount = MyBase.Columns.Add("Amount", GetType(Decimal))
            Me.columnBalance = MyBase.Columns.Add("Balance", GetType(Decimal))
            Me.columnDate = MyBase.Columns.Add("Date", GetType(Date))
            Me.columnOldID = MyBase.Columns.Add("OldID", GetType(Long))
            Me.EndInit()
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            Me.CaseSensitive = table.CaseSensitive
            Me.Locale = table.Locale
            Me.Namespace = table.Namespace
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property UniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUniqueID
            End Get
        End Property

        Public ReadOnly Property PONumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPONum
            End Get
        End Property

        Public ReadOnly Property PODateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPODate
            End Get
        End Property

        Public ReadOnly Property DocTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocType
            End Get
        End Property

        Public ReadOnly Property SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplier
            End Get
        End Property

        Public ReadOnly Property PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriority
            End Get
        End Property

        Public ReadOnly Property DateRequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateRequired
            End Get
        End Property

        Public ReadOnly Property DatePromisedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePromised
            End Get
        End Property

        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property

        Public ReadOnly Property CostFreightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostFreight
            End Get
        End Property

        Public ReadOnly Property DateOrderedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOrdered
            End Get
        End Property

        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property

        Public ReadOnly Property RequesterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequesterID
            End Get
        End Property

        Public ReadOnly Property ApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproved
            End Get
        End Property

        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property

        Public ReadOnly Property CostTaxesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostTaxes
            End Get
        End Property

        Public ReadOnly Property CostOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostOther
            End Get
        End Property

        Public ReadOnly Property IsBlanketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBlanket
            End Get
        End Property

        Public ReadOnly Property TaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxable
            End Get
        End Property

        Public ReadOnly Property VendorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorID
            End Get
        End Property

        Public ReadOnly Property BuyerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyer
            End Get
        End Property

        Public ReadOnly Property Approval1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproval1
            End Get
        End Property

        Public ReadOnly Property Approval2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproval2
            End Get
        End Property

        Public ReadOnly Property Approval3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApproval3
            End Get
        End Property

        Public ReadOnly Property CostTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostTotal
            End Get
        End Property

        Public ReadOnly Property TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp
            End Get
        End Property

        Public ReadOnly Property ShipToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipTo
            End Get
        End Property

        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property

        Public ReadOnly Property ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact
            End Get
        End Property

        Public ReadOnly Property ClientCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCnt
            End Get
        End Property

        Public ReadOnly Property TaskUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskUID
            End Get
        End Property

        Public ReadOnly Property UseEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseEmail
            End Get
        End Property

        Public ReadOnly Property SentEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSentEmail
            End Get
        End Property

        Public ReadOnly Property MailToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailTo
            End Get
        End Property

        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
            End Get
        End Property

        Public ReadOnly Property ClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassification
            End Get
        End Property

        Public ReadOnly Property POPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPrinted
            End Get
        End Property

        Public ReadOnly Property ReqPrintedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqPrinted
            End Get
        End Property

        Public ReadOnly Property BlanketCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlanketCnt
            End Get
        End Property

        Public ReadOnly Property LastChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastChange
            End Get
        End Property

        Public ReadOnly Property PromisedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromised
            End Get
        End Property

        Public ReadOnly Property ConfirmationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConfirmation
            End Get
        End Property

        Public ReadOnly Property InvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property

        Public ReadOnly Property DateCompletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCompleted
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

        Public ReadOnly Property EmployCntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployCnt
            End Get
        End Property

        Public ReadOnly Property ReqNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqNotes
            End Get
        End Property

        Public ReadOnly Property DocNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNotes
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

        Public ReadOnly Property VendorReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendorReference
            End Get
        End Property

        Public ReadOnly Property TermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerms
            End Get
        End Property

        Public ReadOnly Property FOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOB
            End Get
        End Property

        Public ReadOnly Property DatePaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatePaid
            End Get
        End Property

        Public ReadOnly Property PaymentMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentMethod
            End Get
        End Property

        Public ReadOnly Property RecordedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecorded
            End Get
        End Property

        Public ReadOnly Property AssetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetID
            End Get
        End Property

        Public ReadOnly Property AssetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetName
            End Get
        End Property

        Public ReadOnly Property TaskRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskRef
            End Get
        End Property

        Public ReadOnly Property CarrierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarrier
            End Get
        End Property

        Public ReadOnly Property CostCenterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostCenter
            End Get
        End Property

        Public ReadOnly Property UsedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsedOn
            End Get
        End Property

        Public ReadOnly Property ProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProject
            End Get
        End Property

        Public ReadOnly Property POPntNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOPntNotes
            End Get
        End Property

        Public ReadOnly Property ReqPntNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqPntNotes
            End Get
        End Property

        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property

        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property

        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property

        Public ReadOnly Property OldIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldID
            End Get
        End Property

    End Class

    Partial Public Class PurchaseRow
        Inherits Global.System.Data.DataRow

        Public Function IsDocTypeNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.DocTypeColumn)
        End Function

        Public Sub SetDocTypeNull()
            Me(Me.tablePurchase.DocTypeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSupplierNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.SupplierColumn)
        End Function

        Public Sub SetSupplierNull()
            Me(Me.tablePurchase.SupplierColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPriorityNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.PriorityColumn)
        End Function

        Public Sub SetPriorityNull()
            Me(Me.tablePurchase.PriorityColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDateRequiredNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.DateRequiredColumn)
        End Function

        Public Sub SetDateRequiredNull()
            Me(Me.tablePurchase.DateRequiredColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDatePromisedNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.DatePromisedColumn)
        End Function

        Public Sub SetDatePromisedNull()
            Me(Me.tablePurchase.DatePromisedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.StatusColumn)
        End Function

        Public Sub SetStatusNull()
            Me(Me.tablePurchase.StatusColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCostFreightNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.CostFreightColumn)
        End Function

        Public Sub SetCostFreightNull()
            Me(Me.tablePurchase.CostFreightColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDateOrderedNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.DateOrderedColumn)
        End Function

        Public Sub SetDateOrderedNull()
            Me(Me.tablePurchase.DateOrderedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.CategoryColumn)
        End Function

        Public Sub SetCategoryNull()
            Me(Me.tablePurchase.CategoryColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRequesterIDNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.RequesterIDColumn)
        End Function

        Public Sub SetRequesterIDNull()
            Me(Me.tablePurchase.RequesterIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsApprovedNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.ApprovedColumn)
        End Function

        Public Sub SetApprovedNull()
            Me(Me.tablePurchase.ApprovedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.NotesColumn)
        End Function

        Public Sub SetNotesNull()
            Me(Me.tablePurchase.NotesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCostTaxesNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.CostTaxesColumn)
        End Function

        Public Sub SetCostTaxesNull()
            Me(Me.tablePurchase.CostTaxesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCostOtherNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.CostOtherColumn)
        End Function

        Public Sub SetCostOtherNull()
            Me(Me.tablePurchase.CostOtherColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIsBlanketNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.IsBlanketColumn)
        End Function

        Public Sub SetIsBlanketNull()
            Me(Me.tablePurchase.IsBlanketColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTaxableNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.TaxableColumn)
        End Function

        Public Sub SetTaxableNull()
            Me(Me.tablePurchase.TaxableColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsVendorIDNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.VendorIDColumn)
        End Function

        Public Sub SetVendorIDNull()
            Me(Me.tablePurchase.VendorIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBuyerNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.BuyerColumn)
        End Function

        Public Sub SetBuyerNull()
            Me(Me.tablePurchase.BuyerColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsApproval1Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.Approval1Column)
        End Function

        Public Sub SetApproval1Null()
            Me(Me.tablePurchase.Approval1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsApproval2Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.Approval2Column)
        End Function

        Public Sub SetApproval2Null()
            Me(Me.tablePurchase.Approval2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsApproval3Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.Approval3Column)
        End Function

        Public Sub SetApproval3Null()
            Me(Me.tablePurchase.Approval3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCostTotalNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.CostTotalColumn)
        End Function

        Public Sub SetCostTotalNull()
            Me(Me.tablePurchase.CostTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTempNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.TempColumn)
        End Function

        Public Sub SetTempNull()
            Me(Me.tablePurchase.TempColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShipToNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.ShipToColumn)
        End Function

        Public Sub SetShipToNull()
            Me(Me.tablePurchase.ShipToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.CommentsColumn)
        End Function

        Public Sub SetCommentsNull()
            Me(Me.tablePurchase.CommentsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsContactNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.ContactColumn)
        End Function

        Public Sub SetContactNull()
            Me(Me.tablePurchase.ContactColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsClientCntNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.ClientCntColumn)
        End Function

        Public Sub SetClientCntNull()
            Me(Me.tablePurchase.ClientCntColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTaskUIDNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.TaskUIDColumn)
        End Function

        Public Sub SetTaskUIDNull()
            Me(Me.tablePurchase.TaskUIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUseEmailNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.UseEmailColumn)
        End Function

        Public Sub SetUseEmailNull()
            Me(Me.tablePurchase.UseEmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSentEmailNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.SentEmailColumn)
        End Function

        Public Sub SetSentEmailNull()
            Me(Me.tablePurchase.SentEmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMailToNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.MailToColumn)
        End Function

        Public Sub SetMailToNull()
            Me(Me.tablePurchase.MailToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartmentNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.DepartmentColumn)
        End Function

        Public Sub SetDepartmentNull()
            Me(Me.tablePurchase.DepartmentColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsClassificationNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.ClassificationColumn)
        End Function

        Public Sub SetClassificationNull()
            Me(Me.tablePurchase.ClassificationColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOPrintedNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.POPrintedColumn)
        End Function

        Public Sub SetPOPrintedNull()
            Me(Me.tablePurchase.POPrintedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReqPrintedNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.ReqPrintedColumn)
        End Function

        Public Sub SetReqPrintedNull()
            Me(Me.tablePurchase.ReqPrintedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBlanketCntNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.BlanketCntColumn)
        End Function

        Public Sub SetBlanketCntNull()
            Me(Me.tablePurchase.BlanketCntColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastChangeNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.LastChangeColumn)
        End Function

        Public Sub SetLastChangeNull()
            Me(Me.tablePurchase.LastChangeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPromisedNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.PromisedColumn)
        End Function

        Public Sub SetPromisedNull()
            Me(Me.tablePurchase.PromisedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConfirmationNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.ConfirmationColumn)
        End Function

        Public Sub SetConfirmationNull()
            Me(Me.tablePurchase.ConfirmationColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInvoiceNoNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.InvoiceNoColumn)
        End Function

        Public Sub SetInvoiceNoNull()
            Me(Me.tablePurchase.InvoiceNoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDateCompletedNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.DateCompletedColumn)
        End Function

        Public Sub SetDateCompletedNull()
            Me(Me.tablePurchase.DateCompletedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser1Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.User1Column)
        End Function

        Public Sub SetUser1Null()
            Me(Me.tablePurchase.User1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser2Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.User2Column)
        End Function

        Public Sub SetUser2Null()
            Me(Me.tablePurchase.User2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser3Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.User3Column)
        End Function

        Public Sub SetUser3Null()
            Me(Me.tablePurchase.User3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser4Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.User4Column)
        End Function

        Public Sub SetUser4Null()
            Me(Me.tablePurchase.User4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmployCntNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.EmployCntColumn)
        End Function

        Public Sub SetEmployCntNull()
            Me(Me.tablePurchase.EmployCntColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReqNotesNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.ReqNotesColumn)
        End Function

        Public Sub SetReqNotesNull()
            Me(Me.tablePurchase.ReqNotesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDocNotesNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.DocNotesColumn)
        End Function

        Public Sub SetDocNotesNull()
            Me(Me.tablePurchase.DocNotesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser5Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.User5Column)
        End Function

        Public Sub SetUser5Null()
            Me(Me.tablePurchase.User5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser6Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.User6Column)
        End Function

        Public Sub SetUser6Null()
            Me(Me.tablePurchase.User6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser7Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.User7Column)
        End Function

        Public Sub SetUser7Null()
            Me(Me.tablePurchase.User7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUser8Null() As Boolean
            Return Me.IsNull(Me.tablePurchase.User8Column)
        End Function

        Public Sub SetUser8Null()
            Me(Me.tablePurchase.User8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsVendorReferenceNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.VendorReferenceColumn)
        End Function

        Public Sub SetVendorReferenceNull()
            Me(Me.tablePurchase.VendorReferenceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTermsNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.TermsColumn)
        End Function

        Public Sub SetTermsNull()
            Me(Me.tablePurchase.TermsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFOBNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.FOBColumn)
        End Function

        Public Sub SetFOBNull()
            Me(Me.tablePurchase.FOBColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDatePaidNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.DatePaidColumn)
        End Function

        Public Sub SetDatePaidNull()
            Me(Me.tablePurchase.DatePaidColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPaymentMethodNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.PaymentMethodColumn)
        End Function

        Public Sub SetPaymentMethodNull()
            Me(Me.tablePurchase.PaymentMethodColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRecordedNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.RecordedColumn)
        End Function

        Public Sub SetRecordedNull()
            Me(Me.tablePurchase.RecordedColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAssetIDNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.AssetIDColumn)
        End Function

        Public Sub SetAssetIDNull()
            Me(Me.tablePurchase.AssetIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAssetNameNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.AssetNameColumn)
        End Function

        Public Sub SetAssetNameNull()
            Me(Me.tablePurchase.AssetNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTaskRefNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.TaskRefColumn)
        End Function

        Public Sub SetTaskRefNull()
            Me(Me.tablePurchase.TaskRefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCarrierNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.CarrierColumn)
        End Function

        Public Sub SetCarrierNull()
            Me(Me.tablePurchase.CarrierColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCostCenterNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.CostCenterColumn)
        End Function

        Public Sub SetCostCenterNull()
            Me(Me.tablePurchase.CostCenterColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsedOnNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.UsedOnColumn)
        End Function

        Public Sub SetUsedOnNull()
            Me(Me.tablePurchase.UsedOnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProjectNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.ProjectColumn)
        End Function

        Public Sub SetProjectNull()
            Me(Me.tablePurchase.ProjectColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPOPntNotesNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.POPntNotesColumn)
        End Function

        Public Sub SetPOPntNotesNull()
            Me(Me.tablePurchase.POPntNotesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReqPntNotesNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.ReqPntNotesColumn)
        End Function

        Public Sub SetReqPntNotesNull()
            Me(Me.tablePurchase.ReqPntNotesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrintConditionsNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.PrintConditionsColumn)
        End Function

        Public Sub SetPrintConditionsNull()
            Me(Me.tablePurchase.PrintConditionsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Amount]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePurchase.AmountColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'Purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePurchase.AmountColumn) = value
            End Set
        End Property

        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.AmountColumn)
        End Function

        Public Sub SetAmountNull()
            Me(Me.tablePurchase.AmountColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Balance]() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePurchase.BalanceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'Purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePurchase.BalanceColumn) = value
            End Set
        End Property

        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.BalanceColumn)
        End Function

        Public Sub SetBalanceNull()
            Me(Me.tablePurchase.BalanceColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [Date]() As Date
            Get
                Try
                    Return CType(Me(Me.tablePurchase.DateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date' in table 'Purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablePurchase.DateColumn) = value
            End Set
        End Property

        Public Function IsDateNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.DateColumn)
        End Function

        Public Sub SetDateNull()
            Me(Me.tablePurchase.DateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property [OldID]() As Long
            Get
                Try
                    Return CType(Me(Me.tablePurchase.OldIDColumn), Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OldID' in table 'Purchase' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Long)
                Me(Me.tablePurchase.OldIDColumn) = value
            End Set
        End Property

        Public Function IsOldIDNull() As Boolean
            Return Me.IsNull(Me.tablePurchase.OldIDColumn)
        End Function

        Public Sub SetOldIDNull()
            Me(Me.tablePurchase.OldIDColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Delegate Sub PurchaseRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseRowChangeEvent)

    Public Class PurchaseRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As PurchaseRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As PurchaseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As PurchaseRow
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
