Option Strict Off
Option Explicit On

' Typed-dataset pieces of MCWorkDataSet that the designer files lack (generated pattern).
Partial Public Class MCWorkDataSet

    Partial Public Class InstructionsDataTable
        Public Event InstructionsRowDeleting As InstructionsRowChangeEventHandler
        Public Event InstructionsRowDeleted As InstructionsRowChangeEventHandler
        Public Overloads Sub AddInstructionsRow(ByVal row As InstructionsRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByInstructID(ByVal InstructID As Integer) As InstructionsRow
            Return CType(Me.Rows.Find(New Object() {InstructID}),InstructionsRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InstructionsDataTable = CType(MyBase.Clone,InstructionsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InstructionsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnInstructID = MyBase.Columns("InstructID")
            Me.columnInsType = MyBase.Columns("InsType")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnInstructions = MyBase.Columns("Instructions")
            Me.columnInsGroup = MyBase.Columns("InsGroup")
            Me.columnoldID = MyBase.Columns("oldID")
        End Sub
        Private Sub InitClass()
            Me.columnInstructID = New Global.System.Data.DataColumn("InstructID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstructID)
            Me.columnInsType = New Global.System.Data.DataColumn("InsType", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsType)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnInstructions = New Global.System.Data.DataColumn("Instructions", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstructions)
            Me.columnInsGroup = New Global.System.Data.DataColumn("InsGroup", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsGroup)
            Me.columnoldID = New Global.System.Data.DataColumn("oldID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoldID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInstructID}, true))
            Me.columnInstructID.AutoIncrement = true
            Me.columnInstructID.AutoIncrementSeed = -1
            Me.columnInstructID.AutoIncrementStep = -1
            Me.columnInstructID.AllowDBNull = false
            Me.columnInstructID.Unique = true
        End Sub
        Public Function NewInstructionsRow() As InstructionsRow
            Return CType(Me.NewRow,InstructionsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InstructionsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InstructionsRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InstructionsRowChanged(Me, New InstructionsRowChangeEvent(CType(e.Row,InstructionsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InstructionsRowChanging(Me, New InstructionsRowChangeEvent(CType(e.Row,InstructionsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InstructionsRowDeleted(Me, New InstructionsRowChangeEvent(CType(e.Row,InstructionsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InstructionsRowDeleting(Me, New InstructionsRowChangeEvent(CType(e.Row,InstructionsRow), e.Action))
        End Sub
        Public Sub RemoveInstructionsRow(ByVal row As InstructionsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class InstructionsRow
        Public Function IsInstructIDNull() As Boolean
            Return Me.IsNull(Me.tableInstructions.InstructIDColumn)
        End Function
        Public Sub SetInstructIDNull()
            Me(Me.tableInstructions.InstructIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub InstructionsRowChangeEventHandler(ByVal sender As Object, ByVal e As InstructionsRowChangeEvent)

    Public Class InstructionsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As InstructionsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As InstructionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As InstructionsRow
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

    Partial Public Class WOAssetsDataTable
        Inherits Global.System.Data.TypedTableBase(Of WOAssetsRow)
        Private columnWOAssetID As Global.System.Data.DataColumn
        Private columnWorkID As Global.System.Data.DataColumn
        Private columnAssetID As Global.System.Data.DataColumn
        Private columnAssetName As Global.System.Data.DataColumn
        Private columnAssetRef As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "WOAssets"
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
        Public ReadOnly Property WOAssetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWOAssetID
            End Get
        End Property
        Public ReadOnly Property WorkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkID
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
        Public ReadOnly Property AssetRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetRef
            End Get
        End Property
        <Global.System.ComponentModel.Browsable(false)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As WOAssetsRow
            Get
                Return CType(Me.Rows(index),WOAssetsRow)
            End Get
        End Property
        Public Event WOAssetsRowChanging As WOAssetsRowChangeEventHandler
        Public Event WOAssetsRowChanged As WOAssetsRowChangeEventHandler
        Public Event WOAssetsRowDeleting As WOAssetsRowChangeEventHandler
        Public Event WOAssetsRowDeleted As WOAssetsRowChangeEventHandler
        Public Overloads Sub AddWOAssetsRow(ByVal row As WOAssetsRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByWOAssetID(ByVal WOAssetID As Integer) As WOAssetsRow
            Return CType(Me.Rows.Find(New Object() {WOAssetID}),WOAssetsRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WOAssetsDataTable = CType(MyBase.Clone,WOAssetsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WOAssetsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnWOAssetID = MyBase.Columns("WOAssetID")
            Me.columnWorkID = MyBase.Columns("WorkID")
            Me.columnAssetID = MyBase.Columns("AssetID")
            Me.columnAssetName = MyBase.Columns("AssetName")
            Me.columnAssetRef = MyBase.Columns("AssetRef")
        End Sub
        Private Sub InitClass()
            Me.columnWOAssetID = New Global.System.Data.DataColumn("WOAssetID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWOAssetID)
            Me.columnWorkID = New Global.System.Data.DataColumn("WorkID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkID)
            Me.columnAssetID = New Global.System.Data.DataColumn("AssetID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetID)
            Me.columnAssetName = New Global.System.Data.DataColumn("AssetName", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetName)
            Me.columnAssetRef = New Global.System.Data.DataColumn("AssetRef", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetRef)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWOAssetID}, true))
            Me.columnWOAssetID.AutoIncrement = true
            Me.columnWOAssetID.AutoIncrementSeed = -1
            Me.columnWOAssetID.AutoIncrementStep = -1
            Me.columnWOAssetID.AllowDBNull = false
            Me.columnWOAssetID.Unique = true
        End Sub
        Public Function NewWOAssetsRow() As WOAssetsRow
            Return CType(Me.NewRow,WOAssetsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WOAssetsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WOAssetsRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WOAssetsRowChanged(Me, New WOAssetsRowChangeEvent(CType(e.Row,WOAssetsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent WOAssetsRowChanging(Me, New WOAssetsRowChangeEvent(CType(e.Row,WOAssetsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent WOAssetsRowDeleted(Me, New WOAssetsRowChangeEvent(CType(e.Row,WOAssetsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent WOAssetsRowDeleting(Me, New WOAssetsRowChangeEvent(CType(e.Row,WOAssetsRow), e.Action))
        End Sub
        Public Sub RemoveWOAssetsRow(ByVal row As WOAssetsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class WOAssetsRow
        Public Function IsWOAssetIDNull() As Boolean
            Return Me.IsNull(Me.tableWOAssets.WOAssetIDColumn)
        End Function
        Public Sub SetWOAssetIDNull()
            Me(Me.tableWOAssets.WOAssetIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWorkIDNull() As Boolean
            Return Me.IsNull(Me.tableWOAssets.WorkIDColumn)
        End Function
        Public Sub SetWorkIDNull()
            Me(Me.tableWOAssets.WorkIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAssetIDNull() As Boolean
            Return Me.IsNull(Me.tableWOAssets.AssetIDColumn)
        End Function
        Public Sub SetAssetIDNull()
            Me(Me.tableWOAssets.AssetIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAssetNameNull() As Boolean
            Return Me.IsNull(Me.tableWOAssets.AssetNameColumn)
        End Function
        Public Sub SetAssetNameNull()
            Me(Me.tableWOAssets.AssetNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [AssetRef]() As String
            Get
                If Me.IsAssetRefNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOAssets.AssetRefColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOAssets.AssetRefColumn) = value
            End Set
        End Property
        Public Function IsAssetRefNull() As Boolean
            Return Me.IsNull(Me.tableWOAssets.AssetRefColumn)
        End Function
        Public Sub SetAssetRefNull()
            Me(Me.tableWOAssets.AssetRefColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub WOAssetsRowChangeEventHandler(ByVal sender As Object, ByVal e As WOAssetsRowChangeEvent)

    Public Class WOAssetsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As WOAssetsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As WOAssetsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As WOAssetsRow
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

    Partial Public Class WOInstructionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of WOInstructionsRow)
        Private columnWorkID As Global.System.Data.DataColumn
        Private columnSequence As Global.System.Data.DataColumn
        Private columnTitle As Global.System.Data.DataColumn
        Private columnInstructID As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "WOInstructions"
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
        Public ReadOnly Property WorkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkID
            End Get
        End Property
        Public ReadOnly Property SequenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSequence
            End Get
        End Property
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        Public ReadOnly Property InstructIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstructID
            End Get
        End Property
        <Global.System.ComponentModel.Browsable(false)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As WOInstructionsRow
            Get
                Return CType(Me.Rows(index),WOInstructionsRow)
            End Get
        End Property
        Public Event WOInstructionsRowChanging As WOInstructionsRowChangeEventHandler
        Public Event WOInstructionsRowChanged As WOInstructionsRowChangeEventHandler
        Public Event WOInstructionsRowDeleting As WOInstructionsRowChangeEventHandler
        Public Event WOInstructionsRowDeleted As WOInstructionsRowChangeEventHandler
        Public Overloads Sub AddWOInstructionsRow(ByVal row As WOInstructionsRow)
            Me.Rows.Add(row)
        End Sub
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WOInstructionsDataTable = CType(MyBase.Clone,WOInstructionsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WOInstructionsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnWorkID = MyBase.Columns("WorkID")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnInstructID = MyBase.Columns("InstructID")
        End Sub
        Private Sub InitClass()
            Me.columnWorkID = New Global.System.Data.DataColumn("WorkID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkID)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnInstructID = New Global.System.Data.DataColumn("InstructID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstructID)
        End Sub
        Public Function NewWOInstructionsRow() As WOInstructionsRow
            Return CType(Me.NewRow,WOInstructionsRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WOInstructionsRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WOInstructionsRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WOInstructionsRowChanged(Me, New WOInstructionsRowChangeEvent(CType(e.Row,WOInstructionsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent WOInstructionsRowChanging(Me, New WOInstructionsRowChangeEvent(CType(e.Row,WOInstructionsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent WOInstructionsRowDeleted(Me, New WOInstructionsRowChangeEvent(CType(e.Row,WOInstructionsRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent WOInstructionsRowDeleting(Me, New WOInstructionsRowChangeEvent(CType(e.Row,WOInstructionsRow), e.Action))
        End Sub
        Public Sub RemoveWOInstructionsRow(ByVal row As WOInstructionsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class WOInstructionsRow
        Inherits Global.System.Data.DataRow
        Private tableWOInstructions As WOInstructionsDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWOInstructions = CType(Me.Table,WOInstructionsDataTable)
        End Sub
        Public Property [WorkID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOInstructions.WorkIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkID' in table 'WOInstructions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOInstructions.WorkIDColumn) = value
            End Set
        End Property
        Public Function IsWorkIDNull() As Boolean
            Return Me.IsNull(Me.tableWOInstructions.WorkIDColumn)
        End Function
        Public Sub SetWorkIDNull()
            Me(Me.tableWOInstructions.WorkIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Sequence]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOInstructions.SequenceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sequence' in table 'WOInstructions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOInstructions.SequenceColumn) = value
            End Set
        End Property
        Public Function IsSequenceNull() As Boolean
            Return Me.IsNull(Me.tableWOInstructions.SequenceColumn)
        End Function
        Public Sub SetSequenceNull()
            Me(Me.tableWOInstructions.SequenceColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Title]() As String
            Get
                If Me.IsTitleNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOInstructions.TitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOInstructions.TitleColumn) = value
            End Set
        End Property
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableWOInstructions.TitleColumn)
        End Function
        Public Sub SetTitleNull()
            Me(Me.tableWOInstructions.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [InstructID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOInstructions.InstructIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstructID' in table 'WOInstructions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOInstructions.InstructIDColumn) = value
            End Set
        End Property
        Public Function IsInstructIDNull() As Boolean
            Return Me.IsNull(Me.tableWOInstructions.InstructIDColumn)
        End Function
        Public Sub SetInstructIDNull()
            Me(Me.tableWOInstructions.InstructIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub WOInstructionsRowChangeEventHandler(ByVal sender As Object, ByVal e As WOInstructionsRowChangeEvent)

    Public Class WOInstructionsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As WOInstructionsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As WOInstructionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As WOInstructionsRow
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

    Partial Public Class WOLaborDataTable
        Inherits Global.System.Data.TypedTableBase(Of WOLaborRow)
        Private columnLaborID As Global.System.Data.DataColumn
        Private columnWorkID As Global.System.Data.DataColumn
        Private columnHoursWorked As Global.System.Data.DataColumn
        Private columnHoursNeed As Global.System.Data.DataColumn
        Private columnMechanic As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "WOLabor"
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
        Public ReadOnly Property LaborIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaborID
            End Get
        End Property
        Public ReadOnly Property WorkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkID
            End Get
        End Property
        Public ReadOnly Property HoursWorkedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoursWorked
            End Get
        End Property
        Public ReadOnly Property HoursNeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoursNeed
            End Get
        End Property
        Public ReadOnly Property MechanicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMechanic
            End Get
        End Property
        <Global.System.ComponentModel.Browsable(false)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As WOLaborRow
            Get
                Return CType(Me.Rows(index),WOLaborRow)
            End Get
        End Property
        Public Event WOLaborRowChanging As WOLaborRowChangeEventHandler
        Public Event WOLaborRowChanged As WOLaborRowChangeEventHandler
        Public Event WOLaborRowDeleting As WOLaborRowChangeEventHandler
        Public Event WOLaborRowDeleted As WOLaborRowChangeEventHandler
        Public Overloads Sub AddWOLaborRow(ByVal row As WOLaborRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByLaborID(ByVal LaborID As Integer) As WOLaborRow
            Return CType(Me.Rows.Find(New Object() {LaborID}),WOLaborRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WOLaborDataTable = CType(MyBase.Clone,WOLaborDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WOLaborDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnLaborID = MyBase.Columns("LaborID")
            Me.columnWorkID = MyBase.Columns("WorkID")
            Me.columnHoursWorked = MyBase.Columns("HoursWorked")
            Me.columnHoursNeed = MyBase.Columns("HoursNeed")
            Me.columnMechanic = MyBase.Columns("Mechanic")
        End Sub
        Private Sub InitClass()
            Me.columnLaborID = New Global.System.Data.DataColumn("LaborID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaborID)
            Me.columnWorkID = New Global.System.Data.DataColumn("WorkID", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkID)
            Me.columnHoursWorked = New Global.System.Data.DataColumn("HoursWorked", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoursWorked)
            Me.columnHoursNeed = New Global.System.Data.DataColumn("HoursNeed", GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoursNeed)
            Me.columnMechanic = New Global.System.Data.DataColumn("Mechanic", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMechanic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLaborID}, true))
            Me.columnLaborID.AutoIncrement = true
            Me.columnLaborID.AutoIncrementSeed = -1
            Me.columnLaborID.AutoIncrementStep = -1
            Me.columnLaborID.AllowDBNull = false
            Me.columnLaborID.Unique = true
        End Sub
        Public Function NewWOLaborRow() As WOLaborRow
            Return CType(Me.NewRow,WOLaborRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WOLaborRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WOLaborRow)
        End Function
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WOLaborRowChanged(Me, New WOLaborRowChangeEvent(CType(e.Row,WOLaborRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent WOLaborRowChanging(Me, New WOLaborRowChangeEvent(CType(e.Row,WOLaborRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent WOLaborRowDeleted(Me, New WOLaborRowChangeEvent(CType(e.Row,WOLaborRow), e.Action))
        End Sub
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent WOLaborRowDeleting(Me, New WOLaborRowChangeEvent(CType(e.Row,WOLaborRow), e.Action))
        End Sub
        Public Sub RemoveWOLaborRow(ByVal row As WOLaborRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class WOLaborRow
        Inherits Global.System.Data.DataRow
        Private tableWOLabor As WOLaborDataTable
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWOLabor = CType(Me.Table,WOLaborDataTable)
        End Sub
        Public Property [LaborID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOLabor.LaborIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaborID' in table 'WOLabor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOLabor.LaborIDColumn) = value
            End Set
        End Property
        Public Function IsLaborIDNull() As Boolean
            Return Me.IsNull(Me.tableWOLabor.LaborIDColumn)
        End Function
        Public Sub SetLaborIDNull()
            Me(Me.tableWOLabor.LaborIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [WorkID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOLabor.WorkIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkID' in table 'WOLabor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOLabor.WorkIDColumn) = value
            End Set
        End Property
        Public Function IsWorkIDNull() As Boolean
            Return Me.IsNull(Me.tableWOLabor.WorkIDColumn)
        End Function
        Public Sub SetWorkIDNull()
            Me(Me.tableWOLabor.WorkIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [HoursWorked]() As Double
            Get
                Try
                    Return CType(Me(Me.tableWOLabor.HoursWorkedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoursWorked' in table 'WOLabor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOLabor.HoursWorkedColumn) = value
            End Set
        End Property
        Public Function IsHoursWorkedNull() As Boolean
            Return Me.IsNull(Me.tableWOLabor.HoursWorkedColumn)
        End Function
        Public Sub SetHoursWorkedNull()
            Me(Me.tableWOLabor.HoursWorkedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [HoursNeed]() As Double
            Get
                Try
                    Return CType(Me(Me.tableWOLabor.HoursNeedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoursNeed' in table 'WOLabor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOLabor.HoursNeedColumn) = value
            End Set
        End Property
        Public Function IsHoursNeedNull() As Boolean
            Return Me.IsNull(Me.tableWOLabor.HoursNeedColumn)
        End Function
        Public Sub SetHoursNeedNull()
            Me(Me.tableWOLabor.HoursNeedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Mechanic]() As String
            Get
                If Me.IsMechanicNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOLabor.MechanicColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOLabor.MechanicColumn) = value
            End Set
        End Property
        Public Function IsMechanicNull() As Boolean
            Return Me.IsNull(Me.tableWOLabor.MechanicColumn)
        End Function
        Public Sub SetMechanicNull()
            Me(Me.tableWOLabor.MechanicColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub WOLaborRowChangeEventHandler(ByVal sender As Object, ByVal e As WOLaborRowChangeEvent)

    Public Class WOLaborRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As WOLaborRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As WOLaborRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As WOLaborRow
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

    Partial Public Class WOPartsDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "WOParts"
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
        Public ReadOnly Property WorkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkID
            End Get
        End Property
        Public ReadOnly Property PartIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartID
            End Get
        End Property
        Public ReadOnly Property CheckedOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckedOut
            End Get
        End Property
        Public ReadOnly Property QtyUsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyUsed
            End Get
        End Property
        Public ReadOnly Property QtyNeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyNeed
            End Get
        End Property
        Public ReadOnly Property AssetIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssetID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As WOPartsRow
            Get
                Return CType(Me.Rows(index),WOPartsRow)
            End Get
        End Property
        Public Overloads Sub AddWOPartsRow(ByVal row As WOPartsRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindByUniqueID(ByVal UniqueID As Integer) As WOPartsRow
            Return CType(Me.Rows.Find(New Object() {UniqueID}),WOPartsRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WOPartsDataTable = CType(MyBase.Clone,WOPartsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WOPartsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnUniqueID = MyBase.Columns("UniqueID")
            Me.columnWorkID = MyBase.Columns("WorkID")
            Me.columnPartID = MyBase.Columns("PartID")
            Me.columnCheckedOut = MyBase.Columns("CheckedOut")
            Me.columnQtyUsed = MyBase.Columns("QtyUsed")
            Me.columnQtyNeed = MyBase.Columns("QtyNeed")
            Me.columnAssetID = MyBase.Columns("AssetID")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
    End Class

    Partial Public Class WOPartsRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWOParts = CType(Me.Table,WOPartsDataTable)
        End Sub
        Public Property [UniqueID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOParts.UniqueIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UniqueID' in table 'WOParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOParts.UniqueIDColumn) = value
            End Set
        End Property
        Public Function IsUniqueIDNull() As Boolean
            Return Me.IsNull(Me.tableWOParts.UniqueIDColumn)
        End Function
        Public Sub SetUniqueIDNull()
            Me(Me.tableWOParts.UniqueIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [WorkID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOParts.WorkIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkID' in table 'WOParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOParts.WorkIDColumn) = value
            End Set
        End Property
        Public Function IsWorkIDNull() As Boolean
            Return Me.IsNull(Me.tableWOParts.WorkIDColumn)
        End Function
        Public Sub SetWorkIDNull()
            Me(Me.tableWOParts.WorkIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [PartID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOParts.PartIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartID' in table 'WOParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOParts.PartIDColumn) = value
            End Set
        End Property
        Public Function IsPartIDNull() As Boolean
            Return Me.IsNull(Me.tableWOParts.PartIDColumn)
        End Function
        Public Sub SetPartIDNull()
            Me(Me.tableWOParts.PartIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [CheckedOut]() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableWOParts.CheckedOutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckedOut' in table 'WOParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOParts.CheckedOutColumn) = value
            End Set
        End Property
        Public Function IsCheckedOutNull() As Boolean
            Return Me.IsNull(Me.tableWOParts.CheckedOutColumn)
        End Function
        Public Sub SetCheckedOutNull()
            Me(Me.tableWOParts.CheckedOutColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [QtyUsed]() As Double
            Get
                Try
                    Return CType(Me(Me.tableWOParts.QtyUsedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyUsed' in table 'WOParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOParts.QtyUsedColumn) = value
            End Set
        End Property
        Public Function IsQtyUsedNull() As Boolean
            Return Me.IsNull(Me.tableWOParts.QtyUsedColumn)
        End Function
        Public Sub SetQtyUsedNull()
            Me(Me.tableWOParts.QtyUsedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [QtyNeed]() As Double
            Get
                Try
                    Return CType(Me(Me.tableWOParts.QtyNeedColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QtyNeed' in table 'WOParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOParts.QtyNeedColumn) = value
            End Set
        End Property
        Public Function IsQtyNeedNull() As Boolean
            Return Me.IsNull(Me.tableWOParts.QtyNeedColumn)
        End Function
        Public Sub SetQtyNeedNull()
            Me(Me.tableWOParts.QtyNeedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [AssetID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOParts.AssetIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetID' in table 'WOParts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOParts.AssetIDColumn) = value
            End Set
        End Property
        Public Function IsAssetIDNull() As Boolean
            Return Me.IsNull(Me.tableWOParts.AssetIDColumn)
        End Function
        Public Sub SetAssetIDNull()
            Me(Me.tableWOParts.AssetIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [Description]() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOParts.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOParts.DescriptionColumn) = value
            End Set
        End Property
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableWOParts.DescriptionColumn)
        End Function
    End Class

    Public Delegate Sub WOPartsRowChangeEventHandler(ByVal sender As Object, ByVal e As WOPartsRowChangeEvent)

    Public Class WOPartsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As WOPartsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As WOPartsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As WOPartsRow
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

    Partial Public Class WorkOrdersRow
        Public Function IsUniqueIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.UniqueIDColumn)
        End Function
        Public Sub SetUniqueIDNull()
            Me(Me.tableWorkOrders.UniqueIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.StartDateColumn)
        End Function
        Public Sub SetStartDateNull()
            Me(Me.tableWorkOrders.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.EndDateColumn)
        End Function
        Public Sub SetEndDateNull()
            Me(Me.tableWorkOrders.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.SubjectColumn)
        End Function
        Public Sub SetSubjectNull()
            Me(Me.tableWorkOrders.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.LocationColumn)
        End Function
        Public Sub SetLocationNull()
            Me(Me.tableWorkOrders.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.DescriptionColumn)
        End Function
        Public Sub SetDescriptionNull()
            Me(Me.tableWorkOrders.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.StatusColumn)
        End Function
        Public Sub SetStatusNull()
            Me(Me.tableWorkOrders.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsLabelNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.LabelColumn)
        End Function
        Public Sub SetLabelNull()
            Me(Me.tableWorkOrders.LabelColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsResourceIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.ResourceIDColumn)
        End Function
        Public Sub SetResourceIDNull()
            Me(Me.tableWorkOrders.ResourceIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsReminderInfoNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.ReminderInfoColumn)
        End Function
        Public Sub SetReminderInfoNull()
            Me(Me.tableWorkOrders.ReminderInfoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCustomField1Null() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.CustomField1Column)
        End Function
        Public Sub SetCustomField1Null()
            Me(Me.tableWorkOrders.CustomField1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsTaskIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.TaskIDColumn)
        End Function
        Public Sub SetTaskIDNull()
            Me(Me.tableWorkOrders.TaskIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPriorityNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.PriorityColumn)
        End Function
        Public Sub SetPriorityNull()
            Me(Me.tableWorkOrders.PriorityColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEstDownTimeNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.EstDownTimeColumn)
        End Function
        Public Sub SetEstDownTimeNull()
            Me(Me.tableWorkOrders.EstDownTimeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDateCreatedNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.DateCreatedColumn)
        End Function
        Public Sub SetDateCreatedNull()
            Me(Me.tableWorkOrders.DateCreatedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsStartTimeNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.StartTimeColumn)
        End Function
        Public Sub SetStartTimeNull()
            Me(Me.tableWorkOrders.StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEndTimeNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.EndTimeColumn)
        End Function
        Public Sub SetEndTimeNull()
            Me(Me.tableWorkOrders.EndTimeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsRecurXXNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.RecurXXColumn)
        End Function
        Public Sub SetRecurXXNull()
            Me(Me.tableWorkOrders.RecurXXColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsGenerateWhenDoneNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.GenerateWhenDoneColumn)
        End Function
        Public Sub SetGenerateWhenDoneNull()
            Me(Me.tableWorkOrders.GenerateWhenDoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsGeneratedNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.GeneratedColumn)
        End Function
        Public Sub SetGeneratedNull()
            Me(Me.tableWorkOrders.GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAssetIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.AssetIDColumn)
        End Function
        Public Sub SetAssetIDNull()
            Me(Me.tableWorkOrders.AssetIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAssetTypeNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.AssetTypeColumn)
        End Function
        Public Sub SetAssetTypeNull()
            Me(Me.tableWorkOrders.AssetTypeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAssetNameNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.AssetNameColumn)
        End Function
        Public Sub SetAssetNameNull()
            Me(Me.tableWorkOrders.AssetNameColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAssign1Null() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.Assign1Column)
        End Function
        Public Sub SetAssign1Null()
            Me(Me.tableWorkOrders.Assign1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAssign2Null() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.Assign2Column)
        End Function
        Public Sub SetAssign2Null()
            Me(Me.tableWorkOrders.Assign2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAssign3Null() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.Assign3Column)
        End Function
        Public Sub SetAssign3Null()
            Me(Me.tableWorkOrders.Assign3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsRequesterNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.RequesterColumn)
        End Function
        Public Sub SetRequesterNull()
            Me(Me.tableWorkOrders.RequesterColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsRequesterEmailNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.RequesterEmailColumn)
        End Function
        Public Sub SetRequesterEmailNull()
            Me(Me.tableWorkOrders.RequesterEmailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsRequesterPhoneNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.RequesterPhoneColumn)
        End Function
        Public Sub SetRequesterPhoneNull()
            Me(Me.tableWorkOrders.RequesterPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsClassificationNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.ClassificationColumn)
        End Function
        Public Sub SetClassificationNull()
            Me(Me.tableWorkOrders.ClassificationColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsRepairCodeNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.RepairCodeColumn)
        End Function
        Public Sub SetRepairCodeNull()
            Me(Me.tableWorkOrders.RepairCodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAccountNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.AccountColumn)
        End Function
        Public Sub SetAccountNull()
            Me(Me.tableWorkOrders.AccountColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsProjectNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.ProjectColumn)
        End Function
        Public Sub SetProjectNull()
            Me(Me.tableWorkOrders.ProjectColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsRequesterSendMailNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.RequesterSendMailColumn)
        End Function
        Public Sub SetRequesterSendMailNull()
            Me(Me.tableWorkOrders.RequesterSendMailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAutoEmailAllowNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.AutoEmailAllowColumn)
        End Function
        Public Sub SetAutoEmailAllowNull()
            Me(Me.tableWorkOrders.AutoEmailAllowColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAutoEmailSentNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.AutoEmailSentColumn)
        End Function
        Public Sub SetAutoEmailSentNull()
            Me(Me.tableWorkOrders.AutoEmailSentColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPMMemberNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.PMMemberColumn)
        End Function
        Public Sub SetPMMemberNull()
            Me(Me.tableWorkOrders.PMMemberColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPMGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.PMGroupIDColumn)
        End Function
        Public Sub SetPMGroupIDNull()
            Me(Me.tableWorkOrders.PMGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUserCap1Null() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.UserCap1Column)
        End Function
        Public Sub SetUserCap1Null()
            Me(Me.tableWorkOrders.UserCap1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUserCap2Null() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.UserCap2Column)
        End Function
        Public Sub SetUserCap2Null()
            Me(Me.tableWorkOrders.UserCap2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUserVal1Null() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.UserVal1Column)
        End Function
        Public Sub SetUserVal1Null()
            Me(Me.tableWorkOrders.UserVal1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUserVal2Null() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.UserVal2Column)
        End Function
        Public Sub SetUserVal2Null()
            Me(Me.tableWorkOrders.UserVal2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSafetyIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.SafetyIDColumn)
        End Function
        Public Sub SetSafetyIDNull()
            Me(Me.tableWorkOrders.SafetyIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsComments1Null() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.Comments1Column)
        End Function
        Public Sub SetComments1Null()
            Me(Me.tableWorkOrders.Comments1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompletionDateNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.CompletionDateColumn)
        End Function
        Public Sub SetCompletionDateNull()
            Me(Me.tableWorkOrders.CompletionDateColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCompletedByNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.CompletedByColumn)
        End Function
        Public Sub SetCompletedByNull()
            Me(Me.tableWorkOrders.CompletedByColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsInspectedByNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.InspectedByColumn)
        End Function
        Public Sub SetInspectedByNull()
            Me(Me.tableWorkOrders.InspectedByColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsAuditGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.AuditGroupIDColumn)
        End Function
        Public Sub SetAuditGroupIDNull()
            Me(Me.tableWorkOrders.AuditGroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsMeterValueNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.MeterValueColumn)
        End Function
        Public Sub SetMeterValueNull()
            Me(Me.tableWorkOrders.MeterValueColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsActualDownTimeNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.ActualDownTimeColumn)
        End Function
        Public Sub SetActualDownTimeNull()
            Me(Me.tableWorkOrders.ActualDownTimeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNextMeterNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.NextMeterColumn)
        End Function
        Public Sub SetNextMeterNull()
            Me(Me.tableWorkOrders.NextMeterColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDelaysNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.DelaysColumn)
        End Function
        Public Sub SetDelaysNull()
            Me(Me.tableWorkOrders.DelaysColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsHistoryNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.HistoryColumn)
        End Function
        Public Sub SetHistoryNull()
            Me(Me.tableWorkOrders.HistoryColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCostLaborNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.CostLaborColumn)
        End Function
        Public Sub SetCostLaborNull()
            Me(Me.tableWorkOrders.CostLaborColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCostContractorNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.CostContractorColumn)
        End Function
        Public Sub SetCostContractorNull()
            Me(Me.tableWorkOrders.CostContractorColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCostPartsNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.CostPartsColumn)
        End Function
        Public Sub SetCostPartsNull()
            Me(Me.tableWorkOrders.CostPartsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCostTaxesNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.CostTaxesColumn)
        End Function
        Public Sub SetCostTaxesNull()
            Me(Me.tableWorkOrders.CostTaxesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCostOtherNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.CostOtherColumn)
        End Function
        Public Sub SetCostOtherNull()
            Me(Me.tableWorkOrders.CostOtherColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsCostTotalNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.CostTotalColumn)
        End Function
        Public Sub SetCostTotalNull()
            Me(Me.tableWorkOrders.CostTotalColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsManagerIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.ManagerIDColumn)
        End Function
        Public Sub SetManagerIDNull()
            Me(Me.tableWorkOrders.ManagerIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsMeterWarningNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.MeterWarningColumn)
        End Function
        Public Sub SetMeterWarningNull()
            Me(Me.tableWorkOrders.MeterWarningColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsParentIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.ParentIDColumn)
        End Function
        Public Sub SetParentIDNull()
            Me(Me.tableWorkOrders.ParentIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsChildIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.ChildIDColumn)
        End Function
        Public Sub SetChildIDNull()
            Me(Me.tableWorkOrders.ChildIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsVendorUIDNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.VendorUIDColumn)
        End Function
        Public Sub SetVendorUIDNull()
            Me(Me.tableWorkOrders.VendorUIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsVendorUsedNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.VendorUsedColumn)
        End Function
        Public Sub SetVendorUsedNull()
            Me(Me.tableWorkOrders.VendorUsedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsVendorAutoMailNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.VendorAutoMailColumn)
        End Function
        Public Sub SetVendorAutoMailNull()
            Me(Me.tableWorkOrders.VendorAutoMailColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPercentDoneNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.PercentDoneColumn)
        End Function
        Public Sub SetPercentDoneNull()
            Me(Me.tableWorkOrders.PercentDoneColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEmailListNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.EmailListColumn)
        End Function
        Public Sub SetEmailListNull()
            Me(Me.tableWorkOrders.EmailListColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEmailManagerNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.EmailManagerColumn)
        End Function
        Public Sub SetEmailManagerNull()
            Me(Me.tableWorkOrders.EmailManagerColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsBarcodeNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.BarcodeColumn)
        End Function
        Public Sub SetBarcodeNull()
            Me(Me.tableWorkOrders.BarcodeColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsRecurranceInfoNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.RecurranceInfoColumn)
        End Function
        Public Sub SetRecurranceInfoNull()
            Me(Me.tableWorkOrders.RecurranceInfoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsNewNoticeSentNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.NewNoticeSentColumn)
        End Function
        Public Sub SetNewNoticeSentNull()
            Me(Me.tableWorkOrders.NewNoticeSentColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsDoneSentNull() As Boolean
            Return Me.IsNull(Me.tableWorkOrders.DoneSentColumn)
        End Function
        Public Sub SetDoneSentNull()
            Me(Me.tableWorkOrders.DoneSentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub WorkOrdersRowChangeEventHandler(ByVal sender As Object, ByVal e As WorkOrdersRowChangeEvent)

    Public Class WorkOrdersRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As WorkOrdersRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As WorkOrdersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As WorkOrdersRow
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

    Partial Public Class WOSettingsDataTable
        Public ReadOnly Property DefStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefStart
            End Get
        End Property
        Public ReadOnly Property DefEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefEnd
            End Get
        End Property
        Public ReadOnly Property PMControlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMControlNo
            End Get
        End Property
        Public ReadOnly Property WOControlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWOControlNo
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
        Public ReadOnly Property PMCommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMComments
            End Get
        End Property
        Public ReadOnly Property PMUseCommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMUseComments
            End Get
        End Property
        Public ReadOnly Property UseDefinedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseDefined
            End Get
        End Property
        Public ReadOnly Property InServiceOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInServiceOnly
            End Get
        End Property
        Public ReadOnly Property SkipWeekendsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkipWeekends
            End Get
        End Property
        Public ReadOnly Property UseAuditsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseAudits
            End Get
        End Property
        Public ReadOnly Property PM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM1
            End Get
        End Property
        Public ReadOnly Property PM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM2
            End Get
        End Property
        Public ReadOnly Property PM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM3
            End Get
        End Property
        Public ReadOnly Property PM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPM4
            End Get
        End Property
        Public ReadOnly Property WO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWO1
            End Get
        End Property
        Public ReadOnly Property WO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWO2
            End Get
        End Property
        Public ReadOnly Property WO3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWO3
            End Get
        End Property
        Public ReadOnly Property WO4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWO4
            End Get
        End Property
        Public ReadOnly Property WO5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWO5
            End Get
        End Property
        Public ReadOnly Property WO6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWO6
            End Get
        End Property
        Public ReadOnly Property Contract1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContract1
            End Get
        End Property
        Public ReadOnly Property Contract2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContract2
            End Get
        End Property
        Public ReadOnly Property Contract3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContract3
            End Get
        End Property
        Public ReadOnly Property EmailNewToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailNewTo
            End Get
        End Property
        Public ReadOnly Property colorPM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorPM1
            End Get
        End Property
        Public ReadOnly Property colorPM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorPM2
            End Get
        End Property
        Public ReadOnly Property colorPM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorPM3
            End Get
        End Property
        Public ReadOnly Property colorPM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorPM4
            End Get
        End Property
        Public ReadOnly Property colorWO1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorWO1
            End Get
        End Property
        Public ReadOnly Property colorWO2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorWO2
            End Get
        End Property
        Public ReadOnly Property colorWO3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorWO3
            End Get
        End Property
        Public ReadOnly Property colorWO4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorWO4
            End Get
        End Property
        Public ReadOnly Property colorWO5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorWO5
            End Get
        End Property
        Public ReadOnly Property colorWO6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorWO6
            End Get
        End Property
        Public ReadOnly Property colorContract1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorContract1
            End Get
        End Property
        Public ReadOnly Property colorContract2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorContract2
            End Get
        End Property
        Public ReadOnly Property colorContract3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncolorContract3
            End Get
        End Property
        Public ReadOnly Property UseClassicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseClassic
            End Get
        End Property
        Public ReadOnly Property WOPartsLinesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWOPartsLines
            End Get
        End Property
        Public ReadOnly Property WOStepsLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWOStepsLine
            End Get
        End Property
        Public ReadOnly Property WOSignLinesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWOSignLines
            End Get
        End Property
        Public ReadOnly Property PMPartsLinesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMPartsLines
            End Get
        End Property
        Public ReadOnly Property PMStepsLinesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMStepsLines
            End Get
        End Property
        Public ReadOnly Property PMSignLinesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMSignLines
            End Get
        End Property
        Public ReadOnly Property HeaderColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderColor
            End Get
        End Property
        <Global.System.ComponentModel.Browsable(false)> Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As WOSettingsRow
            Get
                Return CType(Me.Rows(index),WOSettingsRow)
            End Get
        End Property
        Public Overloads Sub AddWOSettingsRow(ByVal row As WOSettingsRow)
            Me.Rows.Add(row)
        End Sub
        Public Function FindBySettingsID(ByVal SettingsID As Integer) As WOSettingsRow
            Return CType(Me.Rows.Find(New Object() {SettingsID}),WOSettingsRow)
        End Function
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WOSettingsDataTable = CType(MyBase.Clone,WOSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WOSettingsDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnSettingsID = MyBase.Columns("SettingsID")
            Me.columnNextWO = MyBase.Columns("NextWO")
            Me.columnDaysAdvance = MyBase.Columns("DaysAdvance")
            Me.columnPMOpts = MyBase.Columns("PMOpts")
            Me.columnWOOpts = MyBase.Columns("WOOpts")
            Me.columnMiscOpts = MyBase.Columns("MiscOpts")
            Me.columnDefStart = MyBase.Columns("DefStart")
            Me.columnDefEnd = MyBase.Columns("DefEnd")
            Me.columnPMControlNo = MyBase.Columns("PMControlNo")
            Me.columnWOControlNo = MyBase.Columns("WOControlNo")
            Me.columnUser1 = MyBase.Columns("User1")
            Me.columnUser2 = MyBase.Columns("User2")
            Me.columnUser3 = MyBase.Columns("User3")
            Me.columnUser4 = MyBase.Columns("User4")
            Me.columnPMComments = MyBase.Columns("PMComments")
            Me.columnPMUseComments = MyBase.Columns("PMUseComments")
            Me.columnUseDefined = MyBase.Columns("UseDefined")
            Me.columnInServiceOnly = MyBase.Columns("InServiceOnly")
            Me.columnSkipWeekends = MyBase.Columns("SkipWeekends")
            Me.columnUseAudits = MyBase.Columns("UseAudits")
            Me.columnPM1 = MyBase.Columns("PM1")
            Me.columnPM2 = MyBase.Columns("PM2")
            Me.columnPM3 = MyBase.Columns("PM3")
            Me.columnPM4 = MyBase.Columns("PM4")
            Me.columnWO1 = MyBase.Columns("WO1")
            Me.columnWO2 = MyBase.Columns("WO2")
            Me.columnWO3 = MyBase.Columns("WO3")
            Me.columnWO4 = MyBase.Columns("WO4")
            Me.columnWO5 = MyBase.Columns("WO5")
            Me.columnWO6 = MyBase.Columns("WO6")
            Me.columnContract1 = MyBase.Columns("Contract1")
            Me.columnContract2 = MyBase.Columns("Contract2")
            Me.columnContract3 = MyBase.Columns("Contract3")
            Me.columnEmailNewTo = MyBase.Columns("EmailNewTo")
            Me.columncolorPM1 = MyBase.Columns("colorPM1")
            Me.columncolorPM2 = MyBase.Columns("colorPM2")
            Me.columncolorPM3 = MyBase.Columns("colorPM3")
            Me.columncolorPM4 = MyBase.Columns("colorPM4")
            Me.columncolorWO1 = MyBase.Columns("colorWO1")
            Me.columncolorWO2 = MyBase.Columns("colorWO2")
            Me.columncolorWO3 = MyBase.Columns("colorWO3")
            Me.columncolorWO4 = MyBase.Columns("colorWO4")
            Me.columncolorWO5 = MyBase.Columns("colorWO5")
            Me.columncolorWO6 = MyBase.Columns("colorWO6")
            Me.columncolorContract1 = MyBase.Columns("colorContract1")
            Me.columncolorContract2 = MyBase.Columns("colorContract2")
            Me.columncolorContract3 = MyBase.Columns("colorContract3")
            Me.columnUseClassic = MyBase.Columns("UseClassic")
            Me.columnWOPartsLines = MyBase.Columns("WOPartsLines")
            Me.columnWOStepsLine = MyBase.Columns("WOStepsLine")
            Me.columnWOSignLines = MyBase.Columns("WOSignLines")
            Me.columnPMPartsLines = MyBase.Columns("PMPartsLines")
            Me.columnPMStepsLines = MyBase.Columns("PMStepsLines")
            Me.columnPMSignLines = MyBase.Columns("PMSignLines")
            Me.columnHeaderColor = MyBase.Columns("HeaderColor")
        End Sub
    End Class

    Partial Public Class WOSettingsRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWOSettings = CType(Me.Table,WOSettingsDataTable)
        End Sub
        Public Property [SettingsID]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOSettings.SettingsIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettingsID' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.SettingsIDColumn) = value
            End Set
        End Property
        Public Function IsSettingsIDNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.SettingsIDColumn)
        End Function
        Public Sub SetSettingsIDNull()
            Me(Me.tableWOSettings.SettingsIDColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [NextWO]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOSettings.NextWOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextWO' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.NextWOColumn) = value
            End Set
        End Property
        Public Sub SetNextWONull()
            Me(Me.tableWOSettings.NextWOColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [DaysAdvance]() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWOSettings.DaysAdvanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DaysAdvance' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.DaysAdvanceColumn) = value
            End Set
        End Property
        Public Function IsDaysAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.DaysAdvanceColumn)
        End Function
        Public Sub SetDaysAdvanceNull()
            Me(Me.tableWOSettings.DaysAdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [PMOpts]() As String
            Get
                If Me.IsPMOptsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.PMOptsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.PMOptsColumn) = value
            End Set
        End Property
        Public Function IsPMOptsNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PMOptsColumn)
        End Function
        Public Sub SetPMOptsNull()
            Me(Me.tableWOSettings.PMOptsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [WOOpts]() As String
            Get
                If Me.IsWOOptsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.WOOptsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.WOOptsColumn) = value
            End Set
        End Property
        Public Function IsWOOptsNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WOOptsColumn)
        End Function
        Public Sub SetWOOptsNull()
            Me(Me.tableWOSettings.WOOptsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [MiscOpts]() As String
            Get
                If Me.IsMiscOptsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.MiscOptsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.MiscOptsColumn) = value
            End Set
        End Property
        Public Function IsMiscOptsNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.MiscOptsColumn)
        End Function
        Public Sub SetMiscOptsNull()
            Me(Me.tableWOSettings.MiscOptsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [DefStart]() As String
            Get
                If Me.IsDefStartNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.DefStartColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.DefStartColumn) = value
            End Set
        End Property
        Public Function IsDefStartNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.DefStartColumn)
        End Function
        Public Sub SetDefStartNull()
            Me(Me.tableWOSettings.DefStartColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [DefEnd]() As String
            Get
                If Me.IsDefEndNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.DefEndColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.DefEndColumn) = value
            End Set
        End Property
        Public Function IsDefEndNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.DefEndColumn)
        End Function
        Public Sub SetDefEndNull()
            Me(Me.tableWOSettings.DefEndColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [PMControlNo]() As String
            Get
                If Me.IsPMControlNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.PMControlNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.PMControlNoColumn) = value
            End Set
        End Property
        Public Function IsPMControlNoNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PMControlNoColumn)
        End Function
        Public Sub SetPMControlNoNull()
            Me(Me.tableWOSettings.PMControlNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [WOControlNo]() As String
            Get
                If Me.IsWOControlNoNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.WOControlNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.WOControlNoColumn) = value
            End Set
        End Property
        Public Function IsWOControlNoNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WOControlNoColumn)
        End Function
        Public Sub SetWOControlNoNull()
            Me(Me.tableWOSettings.WOControlNoColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [User1]() As String
            Get
                If Me.IsUser1Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.User1Column),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.User1Column) = value
            End Set
        End Property
        Public Function IsUser1Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.User1Column)
        End Function
        Public Sub SetUser1Null()
            Me(Me.tableWOSettings.User1Column) = Global.System.Convert.DBNull
        End Sub
        Public Property [User2]() As String
            Get
                If Me.IsUser2Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.User2Column),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.User2Column) = value
            End Set
        End Property
        Public Function IsUser2Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.User2Column)
        End Function
        Public Sub SetUser2Null()
            Me(Me.tableWOSettings.User2Column) = Global.System.Convert.DBNull
        End Sub
        Public Property [User3]() As String
            Get
                If Me.IsUser3Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.User3Column),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.User3Column) = value
            End Set
        End Property
        Public Function IsUser3Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.User3Column)
        End Function
        Public Sub SetUser3Null()
            Me(Me.tableWOSettings.User3Column) = Global.System.Convert.DBNull
        End Sub
        Public Property [User4]() As String
            Get
                If Me.IsUser4Null Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.User4Column),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.User4Column) = value
            End Set
        End Property
        Public Function IsUser4Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.User4Column)
        End Function
        Public Sub SetUser4Null()
            Me(Me.tableWOSettings.User4Column) = Global.System.Convert.DBNull
        End Sub
        Public Property [PMComments]() As String
            Get
                If Me.IsPMCommentsNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableWOSettings.PMCommentsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableWOSettings.PMCommentsColumn) = value
            End Set
        End Property
        Public Function IsPMCommentsNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PMCommentsColumn)
        End Function
        Public Sub SetPMCommentsNull()
            Me(Me.tableWOSettings.PMCommentsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Property [PMUseComments]() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableWOSettings.PMUseCommentsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMUseComments' in table 'WOSettings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWOSettings.PMUseCommentsColumn) = value
            End Set
        End Property
        Public Function IsPMUseCommentsNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PMUseCommentsColumn)
        End Function
        Public Sub SetPMUseCommentsNull()
            Me(Me.tableWOSettings.PMUseCommentsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUseDefinedNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.UseDefinedColumn)
        End Function
        Public Sub SetUseDefinedNull()
            Me(Me.tableWOSettings.UseDefinedColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsInServiceOnlyNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.InServiceOnlyColumn)
        End Function
        Public Sub SetInServiceOnlyNull()
            Me(Me.tableWOSettings.InServiceOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsSkipWeekendsNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.SkipWeekendsColumn)
        End Function
        Public Sub SetSkipWeekendsNull()
            Me(Me.tableWOSettings.SkipWeekendsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUseAuditsNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.UseAuditsColumn)
        End Function
        Public Sub SetUseAuditsNull()
            Me(Me.tableWOSettings.UseAuditsColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPM1Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PM1Column)
        End Function
        Public Sub SetPM1Null()
            Me(Me.tableWOSettings.PM1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPM2Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PM2Column)
        End Function
        Public Sub SetPM2Null()
            Me(Me.tableWOSettings.PM2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPM3Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PM3Column)
        End Function
        Public Sub SetPM3Null()
            Me(Me.tableWOSettings.PM3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPM4Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PM4Column)
        End Function
        Public Sub SetPM4Null()
            Me(Me.tableWOSettings.PM4Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWO1Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WO1Column)
        End Function
        Public Sub SetWO1Null()
            Me(Me.tableWOSettings.WO1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWO2Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WO2Column)
        End Function
        Public Sub SetWO2Null()
            Me(Me.tableWOSettings.WO2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWO3Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WO3Column)
        End Function
        Public Sub SetWO3Null()
            Me(Me.tableWOSettings.WO3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWO4Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WO4Column)
        End Function
        Public Sub SetWO4Null()
            Me(Me.tableWOSettings.WO4Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWO5Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WO5Column)
        End Function
        Public Sub SetWO5Null()
            Me(Me.tableWOSettings.WO5Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWO6Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WO6Column)
        End Function
        Public Sub SetWO6Null()
            Me(Me.tableWOSettings.WO6Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContract1Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.Contract1Column)
        End Function
        Public Sub SetContract1Null()
            Me(Me.tableWOSettings.Contract1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContract2Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.Contract2Column)
        End Function
        Public Sub SetContract2Null()
            Me(Me.tableWOSettings.Contract2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsContract3Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.Contract3Column)
        End Function
        Public Sub SetContract3Null()
            Me(Me.tableWOSettings.Contract3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsEmailNewToNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.EmailNewToColumn)
        End Function
        Public Sub SetEmailNewToNull()
            Me(Me.tableWOSettings.EmailNewToColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorPM1Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorPM1Column)
        End Function
        Public Sub SetcolorPM1Null()
            Me(Me.tableWOSettings.colorPM1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorPM2Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorPM2Column)
        End Function
        Public Sub SetcolorPM2Null()
            Me(Me.tableWOSettings.colorPM2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorPM3Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorPM3Column)
        End Function
        Public Sub SetcolorPM3Null()
            Me(Me.tableWOSettings.colorPM3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorPM4Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorPM4Column)
        End Function
        Public Sub SetcolorPM4Null()
            Me(Me.tableWOSettings.colorPM4Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorWO1Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorWO1Column)
        End Function
        Public Sub SetcolorWO1Null()
            Me(Me.tableWOSettings.colorWO1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorWO2Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorWO2Column)
        End Function
        Public Sub SetcolorWO2Null()
            Me(Me.tableWOSettings.colorWO2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorWO3Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorWO3Column)
        End Function
        Public Sub SetcolorWO3Null()
            Me(Me.tableWOSettings.colorWO3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorWO4Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorWO4Column)
        End Function
        Public Sub SetcolorWO4Null()
            Me(Me.tableWOSettings.colorWO4Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorWO5Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorWO5Column)
        End Function
        Public Sub SetcolorWO5Null()
            Me(Me.tableWOSettings.colorWO5Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorWO6Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorWO6Column)
        End Function
        Public Sub SetcolorWO6Null()
            Me(Me.tableWOSettings.colorWO6Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorContract1Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorContract1Column)
        End Function
        Public Sub SetcolorContract1Null()
            Me(Me.tableWOSettings.colorContract1Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorContract2Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorContract2Column)
        End Function
        Public Sub SetcolorContract2Null()
            Me(Me.tableWOSettings.colorContract2Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IscolorContract3Null() As Boolean
            Return Me.IsNull(Me.tableWOSettings.colorContract3Column)
        End Function
        Public Sub SetcolorContract3Null()
            Me(Me.tableWOSettings.colorContract3Column) = Global.System.Convert.DBNull
        End Sub
        Public Function IsUseClassicNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.UseClassicColumn)
        End Function
        Public Sub SetUseClassicNull()
            Me(Me.tableWOSettings.UseClassicColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWOPartsLinesNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WOPartsLinesColumn)
        End Function
        Public Sub SetWOPartsLinesNull()
            Me(Me.tableWOSettings.WOPartsLinesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWOStepsLineNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WOStepsLineColumn)
        End Function
        Public Sub SetWOStepsLineNull()
            Me(Me.tableWOSettings.WOStepsLineColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsWOSignLinesNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.WOSignLinesColumn)
        End Function
        Public Sub SetWOSignLinesNull()
            Me(Me.tableWOSettings.WOSignLinesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPMPartsLinesNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PMPartsLinesColumn)
        End Function
        Public Sub SetPMPartsLinesNull()
            Me(Me.tableWOSettings.PMPartsLinesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPMStepsLinesNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PMStepsLinesColumn)
        End Function
        Public Sub SetPMStepsLinesNull()
            Me(Me.tableWOSettings.PMStepsLinesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsPMSignLinesNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.PMSignLinesColumn)
        End Function
        Public Sub SetPMSignLinesNull()
            Me(Me.tableWOSettings.PMSignLinesColumn) = Global.System.Convert.DBNull
        End Sub
        Public Function IsHeaderColorNull() As Boolean
            Return Me.IsNull(Me.tableWOSettings.HeaderColorColumn)
        End Function
        Public Sub SetHeaderColorNull()
            Me(Me.tableWOSettings.HeaderColorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub WOSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As WOSettingsRowChangeEvent)

    Public Class WOSettingsRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As WOSettingsRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As WOSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As WOSettingsRow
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
