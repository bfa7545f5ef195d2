Partial Public Class ObmeRelDataSet
    
    Private tableIssues As IssuesDataTable
    
    Public Delegate Sub IssuesRowChangeEventHandler(ByVal sender As Object, ByVal e As IssuesRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class IssuesDataTable
        
        Private columnIssueID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Issues"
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
        
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public ReadOnly Property IssueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueID
            End Get
        End Property
        
        Public Event IssuesRowChanging As IssuesRowChangeEventHandler
        
        Public Event IssuesRowChanged As IssuesRowChangeEventHandler
        
        Public Event IssuesRowDeleting As IssuesRowChangeEventHandler
        
        Public Event IssuesRowDeleted As IssuesRowChangeEventHandler
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IssuesDataTable = CType(MyBase.Clone,IssuesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IssuesDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnIssueID = MyBase.Columns("IssueID")
            Me.columnIssueType = MyBase.Columns("IssueType")
            Me.columnAssetName = MyBase.Columns("AssetName")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnIssue = MyBase.Columns("Issue")
            Me.columnReportedBy = MyBase.Columns("ReportedBy")
            Me.columnDownTime = MyBase.Columns("DownTime")
            Me.columnTxTime = MyBase.Columns("TxTime")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnAssignedTo = MyBase.Columns("AssignedTo")
            Me.columnIsCompleted = MyBase.Columns("IsCompleted")
            Me.columnManager = MyBase.Columns("Manager")
            Me.columnCrew = MyBase.Columns("Crew")
            Me.columnCompletionNotes = MyBase.Columns("CompletionNotes")
            Me.columnDateResolved = MyBase.Columns("DateResolved")
            Me.columnIssueDetails = MyBase.Columns("IssueDetails")
            Me.columnAssetID = MyBase.Columns("AssetID")
            Me.columnHistory = MyBase.Columns("History")
            Me.columnClassification = MyBase.Columns("Classification")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnContactPhone = MyBase.Columns("ContactPhone")
            Me.columnContactEmail = MyBase.Columns("ContactEmail")
            Me.columnEmployID = MyBase.Columns("EmployID")
            Me.columnEmailed = MyBase.Columns("Emailed")
            Me.columnHasWO = MyBase.Columns("HasWO")
            Me.columnWorkID = MyBase.Columns("WorkID")
            Me.columnSavedHistory = MyBase.Columns("SavedHistory")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnItemType = MyBase.Columns("ItemType")
            Me.columnIssueDate = MyBase.Columns("IssueDate")
            Me.columnIssueTime = MyBase.Columns("IssueTime")
            Me.columnIssueMemo = MyBase.Columns("IssueMemo")
            Me.columnintTime = MyBase.Columns("intTime")
            Me.columnAssetRef = MyBase.Columns("AssetRef")
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IssuesRow
        Inherits Global.System.Data.DataRow
        
        Private tableIssues As IssuesDataTable
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class IssuesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IssuesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As IssuesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As IssuesRow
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
