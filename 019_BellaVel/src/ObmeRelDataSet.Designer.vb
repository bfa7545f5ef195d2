Option Strict Off
Option Explicit On

' Typed DataSet of the Safety module: the tables of the safety database (BellaVel.mdb) that its
' screens bind to. Columns a table does not list here are added by Fill from the database.
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlRootAttribute("ObmeRelDataSet")>
Partial Public Class ObmeRelDataSet
    Inherits Global.System.Data.DataSet

    Private tableAssociate As AssociateDataTable
    Private tableAttachments As AttachmentsDataTable
    Private tableCompCosts As CompCostsDataTable
    Private tableCompensation As CompensationDataTable
    Private tableIncidents As IncidentsDataTable
    Private tableInspectList As InspectListDataTable
    Private tableInspections As InspectionsDataTable
    Private tableOrganizations As OrganizationsDataTable
    Private tableQuickAssign As QuickAssignDataTable
    Private tableSafetyTasks As SafetyTasksDataTable
    Private tableWitness As WitnessDataTable
    Private tableSafeSettings As SafeSettingsDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Public ReadOnly Property Associate() As AssociateDataTable
        Get
            Return Me.tableAssociate
        End Get
    End Property

    Public ReadOnly Property Attachments() As AttachmentsDataTable
        Get
            Return Me.tableAttachments
        End Get
    End Property

    Public ReadOnly Property CompCosts() As CompCostsDataTable
        Get
            Return Me.tableCompCosts
        End Get
    End Property

    Public ReadOnly Property Compensation() As CompensationDataTable
        Get
            Return Me.tableCompensation
        End Get
    End Property

    Public ReadOnly Property Incidents() As IncidentsDataTable
        Get
            Return Me.tableIncidents
        End Get
    End Property

    Public ReadOnly Property InspectList() As InspectListDataTable
        Get
            Return Me.tableInspectList
        End Get
    End Property

    Public ReadOnly Property Inspections() As InspectionsDataTable
        Get
            Return Me.tableInspections
        End Get
    End Property

    Public ReadOnly Property Organizations() As OrganizationsDataTable
        Get
            Return Me.tableOrganizations
        End Get
    End Property

    Public ReadOnly Property QuickAssign() As QuickAssignDataTable
        Get
            Return Me.tableQuickAssign
        End Get
    End Property

    Public ReadOnly Property SafetyTasks() As SafetyTasksDataTable
        Get
            Return Me.tableSafetyTasks
        End Get
    End Property

    Public ReadOnly Property Witness() As WitnessDataTable
        Get
            Return Me.tableWitness
        End Get
    End Property

    Public ReadOnly Property SafeSettings() As SafeSettingsDataTable
        Get
            Return Me.tableSafeSettings
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ObmeRelDataSet = CType(MyBase.Clone(), ObmeRelDataSet)
        cln.InitVars()
        Return cln
    End Function

    Friend Sub InitVars()
        Me.tableAssociate = CType(MyBase.Tables("Associate"), AssociateDataTable)
        Me.tableAttachments = CType(MyBase.Tables("Attachments"), AttachmentsDataTable)
        Me.tableCompCosts = CType(MyBase.Tables("CompCosts"), CompCostsDataTable)
        Me.tableCompensation = CType(MyBase.Tables("Compensation"), CompensationDataTable)
        Me.tableIncidents = CType(MyBase.Tables("Incidents"), IncidentsDataTable)
        Me.tableInspectList = CType(MyBase.Tables("InspectList"), InspectListDataTable)
        Me.tableInspections = CType(MyBase.Tables("Inspections"), InspectionsDataTable)
        Me.tableOrganizations = CType(MyBase.Tables("Organizations"), OrganizationsDataTable)
        Me.tableQuickAssign = CType(MyBase.Tables("QuickAssign"), QuickAssignDataTable)
        Me.tableSafetyTasks = CType(MyBase.Tables("SafetyTasks"), SafetyTasksDataTable)
        Me.tableWitness = CType(MyBase.Tables("Witness"), WitnessDataTable)
        Me.tableSafeSettings = CType(MyBase.Tables("SafeSettings"), SafeSettingsDataTable)
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ObmeRelDataSet"
        Me.EnforceConstraints = True
        Me.tableAssociate = New AssociateDataTable()
        MyBase.Tables.Add(Me.tableAssociate)
        Me.tableAttachments = New AttachmentsDataTable()
        MyBase.Tables.Add(Me.tableAttachments)
        Me.tableCompCosts = New CompCostsDataTable()
        MyBase.Tables.Add(Me.tableCompCosts)
        Me.tableCompensation = New CompensationDataTable()
        MyBase.Tables.Add(Me.tableCompensation)
        Me.tableIncidents = New IncidentsDataTable()
        MyBase.Tables.Add(Me.tableIncidents)
        Me.tableInspectList = New InspectListDataTable()
        MyBase.Tables.Add(Me.tableInspectList)
        Me.tableInspections = New InspectionsDataTable()
        MyBase.Tables.Add(Me.tableInspections)
        Me.tableOrganizations = New OrganizationsDataTable()
        MyBase.Tables.Add(Me.tableOrganizations)
        Me.tableQuickAssign = New QuickAssignDataTable()
        MyBase.Tables.Add(Me.tableQuickAssign)
        Me.tableSafetyTasks = New SafetyTasksDataTable()
        MyBase.Tables.Add(Me.tableSafetyTasks)
        Me.tableWitness = New WitnessDataTable()
        MyBase.Tables.Add(Me.tableWitness)
        Me.tableSafeSettings = New SafeSettingsDataTable()
        MyBase.Tables.Add(Me.tableSafeSettings)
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
    Partial Public Class AssociateDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Associate"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(Integer), "IncidentID")
            AddColumns(Me, GetType(String), "Cause")
            AddColumns(Me, GetType(String), "JobSteps")
            AddColumns(Me, GetType(String), "Prevention")
            AddColumns(Me, GetType(Date), "RecDate")
            AddColumns(Me, GetType(String), "Sign")
            AddColumns(Me, GetType(String), "WhatHappened")
            AddColumns(Me, GetType(Integer), "EmployID")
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
            AddColumns(Me, GetType(Integer), "ModuleNo")
            AddColumns(Me, GetType(Integer), "ParentID")
            AddColumns(Me, GetType(Integer), "PONum")
            AddColumns(Me, GetType(String), "Description")
            AddColumns(Me, GetType(String), "Module")
            AddColumns(Me, GetType(String), "Link")
            AddColumns(Me, GetType(Integer), "AttType")
            AddColumns(Me, GetType(Integer), "AttachID")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class CompCostsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "CompCosts"
            Me.BeginInit()
            AddCounter(Me, "CostID")
            AddColumns(Me, GetType(Integer), "ClaimID")
            AddColumns(Me, GetType(Date), "RecDate")
            AddColumns(Me, GetType(String), "recMemo")
            AddColumns(Me, GetType(Decimal), "Amount")
            AddColumns(Me, GetType(Date), "Date")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class CompensationDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Compensation"
            Me.BeginInit()
            AddCounter(Me, "ClaimID")
            AddColumns(Me, GetType(String), "Name")
            AddColumns(Me, GetType(String), "ClaimNo")
            AddColumns(Me, GetType(Integer), "IncidentID")
            AddColumns(Me, GetType(Date), "DateOpened")
            AddColumns(Me, GetType(Date), "DateClosed")
            AddColumns(Me, GetType(Integer), "CarrierID")
            AddColumns(Me, GetType(Boolean), "Completed")
            AddColumns(Me, GetType(String), "ConditionLastExamined")
            AddColumns(Me, GetType(Date), "DateIncident")
            AddColumns(Me, GetType(Date), "DateLastExamined")
            AddColumns(Me, GetType(Date), "DateOpen")
            AddColumns(Me, GetType(Date), "DateReported")
            AddColumns(Me, GetType(String), "Doctor")
            AddColumns(Me, GetType(Integer), "DoctorID")
            AddColumns(Me, GetType(Integer), "EmployID")
            AddColumns(Me, GetType(String), "IncReference")
            AddColumns(Me, GetType(String), "Injuries")
            AddColumns(Me, GetType(String), "InsCarrier")
            AddColumns(Me, GetType(String), "Notes")
            AddColumns(Me, GetType(Decimal), "Total")
            AddColumns(Me, GetType(String), "User1")
            AddColumns(Me, GetType(String), "User2")
            AddColumns(Me, GetType(Integer), "oldID")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class IncidentsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Incidents"
            Me.BeginInit()
            AddCounter(Me, "IncidentID")
            AddColumns(Me, GetType(Date), "IncDate")
            AddColumns(Me, GetType(String), "Injuries")
            AddColumns(Me, GetType(String), "Location")
            AddColumns(Me, GetType(String), "EquipName")
            AddColumns(Me, GetType(String), "Sex")
            AddColumns(Me, GetType(String), "Shift")
            AddColumns(Me, GetType(String), "JobTitle")
            AddColumns(Me, GetType(String), "RootCause")
            AddColumns(Me, GetType(String), "Reference")
            AddColumns(Me, GetType(Date), "DateOpen")
            AddColumns(Me, GetType(Boolean), "Completed")
            AddColumns(Me, GetType(String), "Notes")
            AddColumns(Me, GetType(Date), "DateIncident")
            AddColumns(Me, GetType(Date), "DateReported")
            AddColumns(Me, GetType(String), "EmployName")
            AddColumns(Me, GetType(String), "Name")
            AddColumns(Me, GetType(Integer), "EmployID")
            AddColumns(Me, GetType(String), "IncReference")
            AddColumns(Me, GetType(Integer), "JobProcedures")
            AddColumns(Me, GetType(String), "Age")
            AddColumns(Me, GetType(String), "BasicCause")
            AddColumns(Me, GetType(String), "Description")
            AddColumns(Me, GetType(String), "EmployRef")
            AddColumns(Me, GetType(Integer), "EquipID")
            AddColumns(Me, GetType(Decimal), "EstCosts")
            AddColumns(Me, GetType(String), "ImmediateCause")
            AddColumns(Me, GetType(Date), "IncTime")
            AddColumns(Me, GetType(Integer), "IncType")
            AddColumns(Me, GetType(String), "JobInstructions")
            AddColumns(Me, GetType(String), "MadeAssignment")
            AddColumns(Me, GetType(String), "NatureDamage")
            AddColumns(Me, GetType(String), "Probability")
            AddColumns(Me, GetType(String), "Serverity")
            AddColumns(Me, GetType(String), "TreatmentProvided")
            AddColumns(Me, GetType(Integer), "TreatmentType")
            AddColumns(Me, GetType(String), "Witness")
            AddColumns(Me, GetType(String), "WorkStatus")
            AddColumns(Me, GetType(String), "CaseNo")
            AddColumns(Me, GetType(Date), "CoordDate")
            AddColumns(Me, GetType(String), "Coordinator")
            AddColumns(Me, GetType(String), "CorrectiveAction")
            AddColumns(Me, GetType(String), "DaysLost")
            AddColumns(Me, GetType(Date), "EmployDate")
            AddColumns(Me, GetType(String), "Employee")
            AddColumns(Me, GetType(Date), "HireDate")
            AddColumns(Me, GetType(Date), "InvestDate")
            AddColumns(Me, GetType(String), "InvestigateBy")
            AddColumns(Me, GetType(Date), "ManagerDate")
            AddColumns(Me, GetType(String), "PlantManager")
            AddColumns(Me, GetType(String), "SafetyReview")
            AddColumns(Me, GetType(Date), "SuperDate")
            AddColumns(Me, GetType(String), "Supervisor")
            AddColumns(Me, GetType(Integer), "oldID")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class InspectListDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "InspectList"
            Me.BeginInit()
            AddCounter(Me, "ListID")
            AddColumns(Me, GetType(String), "Description")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class InspectionsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Inspections"
            Me.BeginInit()
            AddCounter(Me, "InspectionID")
            AddColumns(Me, GetType(String), "Reference")
            AddColumns(Me, GetType(Date), "StartDate")
            AddColumns(Me, GetType(Date), "EndDate")
            AddColumns(Me, GetType(Date), "DateInspected")
            AddColumns(Me, GetType(Integer), "Status")
            AddColumns(Me, GetType(Boolean), "Generated")
            AddColumns(Me, GetType(String), "Comments")
            AddColumns(Me, GetType(String), "RecurranceInfo")
            AddColumns(Me, GetType(String), "RecurrXX")
            AddColumns(Me, GetType(String), "Classification")
            AddColumns(Me, GetType(String), "Description")
            AddColumns(Me, GetType(Integer), "GroupID")
            AddColumns(Me, GetType(String), "GroupName")
            AddColumns(Me, GetType(String), "InspectBy1")
            AddColumns(Me, GetType(String), "InspectBy2")
            AddColumns(Me, GetType(String), "InspectBy3")
            AddColumns(Me, GetType(Date), "InspectedDate")
            AddColumns(Me, GetType(String), "Inspector1")
            AddColumns(Me, GetType(String), "Inspector2")
            AddColumns(Me, GetType(String), "Inspector3")
            AddColumns(Me, GetType(Integer), "ListID")
            AddColumns(Me, GetType(String), "ListName")
            AddColumns(Me, GetType(String), "Location")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class OrganizationsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Organizations"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(String), "Address")
            AddColumns(Me, GetType(String), "AgentDoctor")
            AddColumns(Me, GetType(String), "Email")
            AddColumns(Me, GetType(String), "Notes")
            AddColumns(Me, GetType(String), "Organization")
            AddColumns(Me, GetType(Integer), "OrganizationType")
            AddColumns(Me, GetType(String), "PhoneNo")
            AddColumns(Me, GetType(String), "PolicyNo")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class QuickAssignDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "QuickAssign"
            Me.BeginInit()
            AddCounter(Me, "AssignID")
            AddColumns(Me, GetType(Integer), "ItemType")
            AddColumns(Me, GetType(String), "QItem")
            AddColumns(Me, GetType(Integer), "AssetID")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class SafetyTasksDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "SafetyTasks"
            Me.BeginInit()
            AddCounter(Me, "TaskCnt")
            AddColumns(Me, GetType(String), "AssignedTo")
            AddColumns(Me, GetType(String), "Classification")
            AddColumns(Me, GetType(Boolean), "Completed")
            AddColumns(Me, GetType(Date), "CompletionDate")
            AddColumns(Me, GetType(String), "Description")
            AddColumns(Me, GetType(Date), "DueDate")
            AddColumns(Me, GetType(Boolean), "HasWork")
            AddColumns(Me, GetType(String), "PercentDone")
            AddColumns(Me, GetType(String), "Priority")
            AddColumns(Me, GetType(String), "RequestedBy")
            AddColumns(Me, GetType(Date), "StartDate")
            AddColumns(Me, GetType(String), "Status")
            AddColumns(Me, GetType(String), "Subject")
            AddColumns(Me, GetType(Integer), "TaskID")
            AddColumns(Me, GetType(Integer), "WorkID")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class WitnessDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "Witness"
            Me.BeginInit()
            AddCounter(Me, "UniqueID")
            AddColumns(Me, GetType(Integer), "IncidentID")
            AddColumns(Me, GetType(String), "Complain")
            AddColumns(Me, GetType(String), "ContinuedWorking")
            AddColumns(Me, GetType(String), "Injuries")
            AddColumns(Me, GetType(String), "ObjectHandled")
            AddColumns(Me, GetType(String), "Property")
            AddColumns(Me, GetType(Date), "RecDate")
            AddColumns(Me, GetType(String), "ReportedRight")
            AddColumns(Me, GetType(String), "SeenIncident")
            AddColumns(Me, GetType(String), "WhatHappened")
            AddColumns(Me, GetType(String), "WhatTold")
            AddColumns(Me, GetType(String), "WitnessJob")
            AddColumns(Me, GetType(String), "WitnessName")
            AddColumns(Me, GetType(String), "WitnessRef")
            AddColumns(Me, GetType(Integer), "EmployID")
            AddColumns(Me, GetType(Integer), "IncType")
            Me.EndInit()
        End Sub
    End Class

    <Global.System.Serializable()>
    Partial Public Class SafeSettingsDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New()
            Me.TableName = "SafeSettings"
            Me.BeginInit()
            AddCounter(Me, "SettingsID")
            AddColumns(Me, GetType(String), "NextNo")
            AddColumns(Me, GetType(Boolean), "UsePrefix")
            AddColumns(Me, GetType(Boolean), "UseEMail")
            AddColumns(Me, GetType(String), "EMailAddress")
            AddColumns(Me, GetType(Integer), "NextIncident")
            AddColumns(Me, GetType(Integer), "NextInspect")
            Me.EndInit()
        End Sub
    End Class

End Class
