Option Strict Off
Option Explicit On

' The DataSet body of the HR typed DataSet: the tables of the other pieces with their constructors,
' the rows and row-change events those pieces name, and the Training and Dependants tables the
' main form fills. Columns a table does not list are added by Fill from the database.
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("MCMainDataSet")>
Partial Public Class MCMainDataSet
    Inherits Global.System.Data.DataSet

    Private tableBenefits As BenefitsDataTable
    Private tableDocGroups As DocGroupsDataTable
    Private tableDocuments As DocumentsDataTable
    Private tableQuickAssign As QuickAssignDataTable
    Private tableSpecial As SpecialDataTable
    Private tableHRActivities As HRActivitiesDataTable
    Private tableEmployees As EmployeesDataTable
    Private tableTraining As TrainingDataTable
    Private tableDependants As DependantsDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Public ReadOnly Property Benefits() As BenefitsDataTable
        Get
            Return Me.tableBenefits
        End Get
    End Property

    Public ReadOnly Property DocGroups() As DocGroupsDataTable
        Get
            Return Me.tableDocGroups
        End Get
    End Property

    Public ReadOnly Property Documents() As DocumentsDataTable
        Get
            Return Me.tableDocuments
        End Get
    End Property

    Public ReadOnly Property QuickAssign() As QuickAssignDataTable
        Get
            Return Me.tableQuickAssign
        End Get
    End Property

    Public ReadOnly Property Special() As SpecialDataTable
        Get
            Return Me.tableSpecial
        End Get
    End Property

    Public ReadOnly Property HRActivities() As HRActivitiesDataTable
        Get
            Return Me.tableHRActivities
        End Get
    End Property

    Public ReadOnly Property Employees() As EmployeesDataTable
        Get
            Return Me.tableEmployees
        End Get
    End Property

    Public ReadOnly Property Training() As TrainingDataTable
        Get
            Return Me.tableTraining
        End Get
    End Property

    Public ReadOnly Property Dependants() As DependantsDataTable
        Get
            Return Me.tableDependants
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As MCMainDataSet = CType(MyBase.Clone(), MCMainDataSet)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableBenefits = CType(MyBase.Tables("Benefits"), BenefitsDataTable)
        Me.tableDocGroups = CType(MyBase.Tables("DocGroups"), DocGroupsDataTable)
        Me.tableDocuments = CType(MyBase.Tables("Documents"), DocumentsDataTable)
        Me.tableQuickAssign = CType(MyBase.Tables("QuickAssign"), QuickAssignDataTable)
        Me.tableSpecial = CType(MyBase.Tables("Special"), SpecialDataTable)
        Me.tableHRActivities = CType(MyBase.Tables("HRActivities"), HRActivitiesDataTable)
        Me.tableEmployees = CType(MyBase.Tables("Employees"), EmployeesDataTable)
        Me.tableTraining = CType(MyBase.Tables("Training"), TrainingDataTable)
        Me.tableDependants = CType(MyBase.Tables("Dependants"), DependantsDataTable)
        If Me.tableBenefits IsNot Nothing Then Me.tableBenefits.InitVars()
        If Me.tableDocGroups IsNot Nothing Then Me.tableDocGroups.InitVars()
        If Me.tableDocuments IsNot Nothing Then Me.tableDocuments.InitVars()
        If Me.tableQuickAssign IsNot Nothing Then Me.tableQuickAssign.InitVars()
        If Me.tableSpecial IsNot Nothing Then Me.tableSpecial.InitVars()
        If Me.tableHRActivities IsNot Nothing Then Me.tableHRActivities.InitVars()
        If Me.tableEmployees IsNot Nothing Then Me.tableEmployees.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "MCMainDataSet"
        Me.EnforceConstraints = True
        Me.tableBenefits = New BenefitsDataTable()
        MyBase.Tables.Add(Me.tableBenefits)
        Me.tableDocGroups = New DocGroupsDataTable()
        MyBase.Tables.Add(Me.tableDocGroups)
        Me.tableDocuments = New DocumentsDataTable()
        MyBase.Tables.Add(Me.tableDocuments)
        Me.tableQuickAssign = New QuickAssignDataTable()
        MyBase.Tables.Add(Me.tableQuickAssign)
        Me.tableSpecial = New SpecialDataTable()
        MyBase.Tables.Add(Me.tableSpecial)
        Me.tableHRActivities = New HRActivitiesDataTable()
        MyBase.Tables.Add(Me.tableHRActivities)
        Me.tableEmployees = New EmployeesDataTable()
        MyBase.Tables.Add(Me.tableEmployees)
        Me.tableTraining = New TrainingDataTable()
        MyBase.Tables.Add(Me.tableTraining)
        Me.tableDependants = New DependantsDataTable()
        MyBase.Tables.Add(Me.tableDependants)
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

    ' Constructors of the tables whose pieces lack them.
    Partial Public Class BenefitsDataTable
        Private columnCreditEligible As Global.System.Data.DataColumn
        Private columnCreditJoin As Global.System.Data.DataColumn
        Private columnCreditPlan As Global.System.Data.DataColumn
        Private columnCreditWithdraw As Global.System.Data.DataColumn
        Private columnEmployID As Global.System.Data.DataColumn
        Private columnFourKEligible As Global.System.Data.DataColumn
        Private columnFourKJoin As Global.System.Data.DataColumn
        Private columnFourKPlan As Global.System.Data.DataColumn
        Private columnFourKWithdraw As Global.System.Data.DataColumn
        Private columnInsEligible As Global.System.Data.DataColumn
        Private columnInsJoin As Global.System.Data.DataColumn
        Private columnInsPlan As Global.System.Data.DataColumn
        Private columnInsWithdraw As Global.System.Data.DataColumn
        Private columnLifeEligible As Global.System.Data.DataColumn
        Private columnLifeJoin As Global.System.Data.DataColumn
        Private columnLifePlan As Global.System.Data.DataColumn
        Private columnLifeWithdraw As Global.System.Data.DataColumn
        Private columnMedDepEligible As Global.System.Data.DataColumn
        Private columnMedDepJoin As Global.System.Data.DataColumn
        Private columnMedDepPlan As Global.System.Data.DataColumn
        Private columnMedDepWithdraw As Global.System.Data.DataColumn
        Private columnMedicalEligible As Global.System.Data.DataColumn
        Private columnMedicalJoin As Global.System.Data.DataColumn
        Private columnMedicalPlan As Global.System.Data.DataColumn
        Private columnMedicalWithdraw As Global.System.Data.DataColumn
        Private columnOtherEligible As Global.System.Data.DataColumn
        Private columnOtherJoin As Global.System.Data.DataColumn
        Private columnOtherPlan As Global.System.Data.DataColumn
        Private columnOtherWithdraw As Global.System.Data.DataColumn
        Private columnPensionEligible As Global.System.Data.DataColumn
        Private columnPensionJoin As Global.System.Data.DataColumn
        Private columnPensionPlan As Global.System.Data.DataColumn
        Private columnPensionWithdraw As Global.System.Data.DataColumn
        Private columnUniqueID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New()
            Me.TableName = "Benefits"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
    End Class

    Partial Public Class DocGroupsDataTable
        Public Sub New()
            MyBase.New()
            Me.TableName = "DocGroups"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
    End Class

    Partial Public Class HRActivitiesDataTable
        Public Sub New()
            MyBase.New()
            Me.TableName = "HRActivities"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class TrainingDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Training"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(Integer), "EmployID", "AppType")
            AddColumns(Me, GetType(Date), "Date", "RenewDate", "StartDate", "EndDate", "StartTime", "EndTime", "recDate")
            AddColumns(Me, GetType(String), "Description", "Comments", "Certificate", "Institution")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class DependantsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Dependants"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(Integer), "EmployID")
            AddColumns(Me, GetType(Date), "DOB")
            AddColumns(Me, GetType(String), "Gender", "Name", "Relation", "SSNo")
            Me.EndInit()
        End Sub
    End Class

    Partial Public Class DocGroupsRow
        Inherits Global.System.Data.DataRow

        Private tableDocGroups As DocGroupsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocGroups = CType(Me.Table, DocGroupsDataTable)
        End Sub
    End Class

    Partial Public Class DocumentsRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocuments = CType(Me.Table, DocumentsDataTable)
        End Sub
    End Class

    Partial Public Class HRActivitiesRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHRActivities = CType(Me.Table, HRActivitiesDataTable)
        End Sub
    End Class

    Public Delegate Sub BenefitsRowChangeEventHandler(ByVal sender As Object, ByVal e As BenefitsRowChangeEvent)
    Public Delegate Sub DocGroupsRowChangeEventHandler(ByVal sender As Object, ByVal e As DocGroupsRowChangeEvent)
    Public Delegate Sub DocumentsRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentsRowChangeEvent)
    Public Delegate Sub QuickAssignRowChangeEventHandler(ByVal sender As Object, ByVal e As QuickAssignRowChangeEvent)
    Public Delegate Sub SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecialRowChangeEvent)
    Public Delegate Sub HRActivitiesRowChangeEventHandler(ByVal sender As Object, ByVal e As HRActivitiesRowChangeEvent)
    Public Delegate Sub EmployeesRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployeesRowChangeEvent)

    Public Class BenefitsRowChangeEvent
        Inherits Global.System.EventArgs
        Public ReadOnly Property Row As BenefitsRow
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As BenefitsRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class DocGroupsRowChangeEvent
        Inherits Global.System.EventArgs
        Public ReadOnly Property Row As DocGroupsRow
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As DocGroupsRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class DocumentsRowChangeEvent
        Inherits Global.System.EventArgs
        Public ReadOnly Property Row As DocumentsRow
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As DocumentsRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class QuickAssignRowChangeEvent
        Inherits Global.System.EventArgs
        Public ReadOnly Property Row As QuickAssignRow
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As QuickAssignRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class SpecialRowChangeEvent
        Inherits Global.System.EventArgs
        Public ReadOnly Property Row As SpecialRow
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As SpecialRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class HRActivitiesRowChangeEvent
        Inherits Global.System.EventArgs
        Public ReadOnly Property Row As HRActivitiesRow
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As HRActivitiesRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class EmployeesRowChangeEvent
        Inherits Global.System.EventArgs
        Public ReadOnly Property Row As EmployeesRow
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As EmployeesRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class
End Class
