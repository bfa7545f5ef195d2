-- BellaVel.mdb: the tables and columns the parts use, in Jet DDL, before the updates of evlaTia run
CREATE TABLE [Associate] (
    [UniqueID] COUNTER PRIMARY KEY,
    [IncidentID] LONG,
    [Cause] TEXT(255),
    [JobSteps] TEXT(255),
    [Prevention] TEXT(255),
    [RecDate] DATETIME,
    [Sign] TEXT(255),
    [WhatHappened] TEXT(255),
    [EmployID] LONG
);
CREATE TABLE [Attachments] (
    [AttachCnt] COUNTER PRIMARY KEY,
    [ModuleNo] LONG,
    [ParentID] LONG,
    [PONum] LONG,
    [Description] TEXT(255),
    [Module] TEXT(255),
    [Link] TEXT(255),
    [AttType] LONG,
    [AttachID] LONG
);
CREATE TABLE [CompCosts] (
    [CostID] COUNTER PRIMARY KEY,
    [ClaimID] LONG,
    [RecDate] DATETIME,
    [recMemo] MEMO,
    [Amount] CURRENCY,
    [Date] DATETIME
);
CREATE TABLE [Compensation] (
    [ClaimID] COUNTER PRIMARY KEY,
    [Name] TEXT(255),
    [ClaimNo] TEXT(255),
    [IncidentID] LONG,
    [DateOpened] DATETIME,
    [DateClosed] DATETIME,
    [CarrierID] LONG,
    [Completed] YESNO,
    [ConditionLastExamined] TEXT(255),
    [DateIncident] DATETIME,
    [DateLastExamined] DATETIME,
    [DateOpen] DATETIME,
    [DateReported] DATETIME,
    [Doctor] TEXT(255),
    [DoctorID] LONG,
    [EmployID] LONG,
    [IncReference] TEXT(255),
    [Injuries] TEXT(255),
    [InsCarrier] TEXT(255),
    [Notes] MEMO,
    [Total] CURRENCY,
    [User1] TEXT(255),
    [User2] TEXT(255),
    [oldID] LONG
);
CREATE TABLE [Incidents] (
    [IncidentID] COUNTER PRIMARY KEY,
    [IncDate] DATETIME,
    [Injuries] TEXT(255),
    [Location] TEXT(255),
    [EquipName] TEXT(255),
    [Sex] TEXT(255),
    [Shift] TEXT(255),
    [JobTitle] TEXT(255),
    [RootCause] TEXT(255),
    [Reference] TEXT(255),
    [DateOpen] DATETIME,
    [Completed] YESNO,
    [Notes] MEMO,
    [DateIncident] DATETIME,
    [DateReported] DATETIME,
    [EmployName] TEXT(255),
    [Name] TEXT(255),
    [EmployID] LONG,
    [IncReference] TEXT(255),
    [JobProcedures] LONG,
    [Age] TEXT(255),
    [BasicCause] TEXT(255),
    [Description] TEXT(255),
    [EmployRef] TEXT(255),
    [EquipID] LONG,
    [EstCosts] CURRENCY,
    [ImmediateCause] TEXT(255),
    [IncTime] DATETIME,
    [IncType] LONG,
    [JobInstructions] MEMO,
    [MadeAssignment] TEXT(255),
    [NatureDamage] TEXT(255),
    [Probability] TEXT(255),
    [Serverity] TEXT(255),
    [TreatmentProvided] TEXT(255),
    [TreatmentType] LONG,
    [Witness] TEXT(255),
    [WorkStatus] TEXT(255),
    [CaseNo] TEXT(255),
    [CoordDate] DATETIME,
    [Coordinator] TEXT(255),
    [CorrectiveAction] TEXT(255),
    [DaysLost] TEXT(255),
    [EmployDate] DATETIME,
    [Employee] TEXT(255),
    [HireDate] DATETIME,
    [InvestDate] DATETIME,
    [InvestigateBy] TEXT(255),
    [ManagerDate] DATETIME,
    [PlantManager] TEXT(255),
    [SafetyReview] TEXT(255),
    [SuperDate] DATETIME,
    [Supervisor] TEXT(255),
    [oldID] LONG
);
CREATE TABLE [InspectGroups] (
    [GroupID] COUNTER PRIMARY KEY,
    [ListID] LONG,
    [Description] TEXT(255)
);
CREATE TABLE [Inspections] (
    [InspectionID] COUNTER PRIMARY KEY,
    [Reference] TEXT(255),
    [StartDate] DATETIME,
    [EndDate] DATETIME,
    [DateInspected] DATETIME,
    [Status] LONG,
    [Generated] YESNO,
    [Comments] TEXT(255),
    [RecurranceInfo] TEXT(255),
    [RecurrXX] TEXT(255),
    [Classification] TEXT(255),
    [Description] TEXT(255),
    [GroupID] LONG,
    [GroupName] TEXT(255),
    [InspectBy1] TEXT(255),
    [InspectBy2] TEXT(255),
    [InspectBy3] TEXT(255),
    [InspectedDate] DATETIME,
    [Inspector1] TEXT(255),
    [Inspector2] TEXT(255),
    [Inspector3] TEXT(255),
    [ListID] LONG,
    [ListName] TEXT(255),
    [Location] TEXT(255)
);
CREATE TABLE [InspectItems] (
    [GroupID] LONG,
    [Description] TEXT(255)
);
CREATE TABLE [InspectList] (
    [ListID] COUNTER PRIMARY KEY,
    [Description] TEXT(255)
);
CREATE TABLE [Organizations] (
    [UniqueID] COUNTER PRIMARY KEY,
    [Address] TEXT(255),
    [AgentDoctor] TEXT(255),
    [Email] TEXT(255),
    [Notes] MEMO,
    [Organization] TEXT(255),
    [OrganizationType] LONG,
    [PhoneNo] TEXT(255),
    [PolicyNo] TEXT(255)
);
CREATE TABLE [QuickAssign] (
    [AssignID] COUNTER PRIMARY KEY,
    [ItemType] LONG,
    [QItem] TEXT(255),
    [AssetID] LONG
);
CREATE TABLE [SafeSettings] (
    [SettingsID] COUNTER PRIMARY KEY,
    [NextNo] TEXT(255),
    [UsePrefix] YESNO,
    [UseEMail] YESNO,
    [EMailAddress] TEXT(255),
    [NextIncident] LONG,
    [NextInspect] LONG
);
CREATE TABLE [SafetyTasks] (
    [TaskCnt] COUNTER PRIMARY KEY,
    [AssignedTo] TEXT(255),
    [Classification] TEXT(255),
    [Completed] YESNO,
    [CompletionDate] DATETIME,
    [Description] TEXT(255),
    [DueDate] DATETIME,
    [HasWork] YESNO,
    [PercentDone] TEXT(255),
    [Priority] TEXT(255),
    [RequestedBy] TEXT(255),
    [StartDate] DATETIME,
    [Status] TEXT(255),
    [Subject] TEXT(255),
    [TaskID] LONG,
    [WorkID] LONG
);
CREATE TABLE [TasksList] (
    [Completed] YESNO,
    [CompletionDate] DATETIME
);
CREATE TABLE [Witness] (
    [UniqueID] COUNTER PRIMARY KEY,
    [IncidentID] LONG,
    [Complain] TEXT(255),
    [ContinuedWorking] TEXT(255),
    [Injuries] TEXT(255),
    [ObjectHandled] TEXT(255),
    [Property] TEXT(255),
    [RecDate] DATETIME,
    [ReportedRight] TEXT(255),
    [SeenIncident] TEXT(255),
    [WhatHappened] TEXT(255),
    [WhatTold] TEXT(255),
    [WitnessJob] TEXT(255),
    [WitnessName] TEXT(255),
    [WitnessRef] TEXT(255),
    [EmployID] LONG,
    [IncType] LONG
);
