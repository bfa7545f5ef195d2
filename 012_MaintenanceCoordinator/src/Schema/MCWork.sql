-- MCWork.mdb: the tables and columns the parts use, in Jet DDL, before the updates of evlaTia run
CREATE TABLE [AuditGroups] (
    [GroupID] TEXT(50) PRIMARY KEY,
    [Description] TEXT(255)
);
CREATE TABLE [AuditItems] (
    [ItemID] LONG,
    [ItemOrder] LONG,
    [Initial] TEXT(255),
    [Question] TEXT(255)
);
CREATE TABLE [Instructions] (
    [InstructID] COUNTER PRIMARY KEY,
    [InsType] SHORT,
    [Title] TEXT(255),
    [Instructions] TEXT(255),
    [InsGroup] TEXT(255),
    [oldID] LONG
);
CREATE TABLE [PM_Groups] (
    [GroupID] TEXT(50) PRIMARY KEY,
    [Title] TEXT(255)
);
CREATE TABLE [RepairCodes] (
    [RepairID] TEXT(50) PRIMARY KEY,
    [Description] TEXT(255)
);
CREATE TABLE [TimeTracker] (
    [Date] DATETIME
);
CREATE TABLE [WOAssets] (
    [WOAssetID] COUNTER PRIMARY KEY,
    [WorkID] LONG,
    [AssetID] LONG,
    [AssetName] TEXT(255),
    [AssetRef] TEXT(30)
);
CREATE TABLE [WOAudits] (
    [ItemID] LONG,
    [WorkID] LONG
);
CREATE TABLE [WOInstructions] (
    [WorkID] LONG,
    [Sequence] LONG,
    [Title] TEXT(255),
    [InstructID] LONG
);
CREATE TABLE [WOLabor] (
    [LaborID] COUNTER PRIMARY KEY,
    [WorkID] LONG,
    [HoursWorked] DOUBLE,
    [HoursNeed] DOUBLE,
    [Mechanic] TEXT(255)
);
CREATE TABLE [WOParts] (
    [UniqueID] COUNTER PRIMARY KEY,
    [WorkID] LONG,
    [PartID] LONG,
    [CheckedOut] YESNO,
    [QtyUsed] DOUBLE,
    [QtyNeed] DOUBLE,
    [AssetID] LONG,
    [Description] MEMO
);
CREATE TABLE [WOQuick] (
    [QItem] TEXT(255),
    [QType] LONG
);
CREATE TABLE [WorkOrders] (
    [UniqueID] COUNTER PRIMARY KEY,
    [oldID] LONG,
    [WOType] LONG,
    [StartDate] DATETIME,
    [EndDate] DATETIME,
    [Subject] TEXT(100),
    [Location] TEXT(50),
    [Description] MEMO,
    [Status] LONG,
    [Label] LONG,
    [ResourceID] LONG,
    [ReminderInfo] MEMO,
    [CustomField1] MEMO,
    [TaskID] TEXT(20),
    [Priority] SHORT,
    [EstDownTime] DOUBLE,
    [DateCreated] DATETIME,
    [StartTime] TEXT(10),
    [EndTime] TEXT(10),
    [RecurXX] LONG,
    [GenerateWhenDone] YESNO,
    [Generated] YESNO,
    [AssetID] LONG,
    [AssetType] SHORT,
    [AssetName] TEXT(50),
    [Assign1] LONG,
    [Assign2] LONG,
    [Assign3] LONG,
    [Requester] TEXT(40),
    [RequesterEmail] MEMO,
    [RequesterPhone] TEXT(20),
    [Classification] TEXT(30),
    [RepairCode] LONG,
    [Account] TEXT(30),
    [Project] TEXT(30),
    [RequesterSendMail] YESNO,
    [AutoEmailAllow] YESNO,
    [AutoEmailSent] YESNO,
    [PMMember] YESNO,
    [PMGroupID] LONG,
    [UserCap1] TEXT(20),
    [UserCap2] TEXT(20),
    [UserVal1] TEXT(30),
    [UserVal2] TEXT(30),
    [SafetyID] LONG,
    [Comments1] MEMO,
    [CompletionDate] DATETIME,
    [CompletedBy] TEXT(40),
    [InspectedBy] TEXT(40),
    [AuditGroupID] LONG,
    [MeterValue] DOUBLE,
    [ActualDownTime] DOUBLE,
    [NextMeter] DOUBLE,
    [Delays] MEMO,
    [History] YESNO,
    [CostLabor] DOUBLE,
    [CostContractor] DOUBLE,
    [CostParts] DOUBLE,
    [CostTaxes] DOUBLE,
    [CostOther] DOUBLE,
    [CostTotal] DOUBLE,
    [ManagerID] LONG,
    [MeterWarning] LONG,
    [ParentID] LONG,
    [ChildID] LONG,
    [VendorUID] LONG,
    [VendorUsed] YESNO,
    [VendorAutoMail] YESNO,
    [PercentDone] DOUBLE,
    [EmailList] MEMO,
    [EmailManager] YESNO,
    [Barcode] LONGBINARY,
    [RecurranceInfo] TEXT(50),
    [NewNoticeSent] YESNO,
    [DoneSent] YESNO,
    [RequesterSentEmail] TEXT(255),
    [AutoEmailAllowed] TEXT(255)
);
CREATE TABLE [WOSettings] (
    [SettingsID] COUNTER PRIMARY KEY,
    [NextWO] LONG,
    [DaysAdvance] LONG,
    [PMOpts] TEXT(20),
    [WOOpts] TEXT(20),
    [MiscOpts] TEXT(20),
    [DefStart] TEXT(10),
    [DefEnd] TEXT(10),
    [PMControlNo] TEXT(30),
    [WOControlNo] TEXT(30),
    [User1] TEXT(30),
    [User2] TEXT(30),
    [User3] TEXT(30),
    [User4] TEXT(30),
    [PMComments] TEXT(30),
    [PMUseComments] YESNO,
    [UseDefined] YESNO,
    [InServiceOnly] YESNO,
    [SkipWeekends] YESNO,
    [UseAudits] YESNO,
    [PM1] TEXT(30),
    [PM2] TEXT(30),
    [PM3] TEXT(30),
    [PM4] TEXT(30),
    [WO1] TEXT(30),
    [WO2] TEXT(30),
    [WO3] TEXT(30),
    [WO4] TEXT(30),
    [WO5] TEXT(30),
    [WO6] TEXT(30),
    [Contract1] TEXT(30),
    [Contract2] TEXT(30),
    [Contract3] TEXT(30),
    [EmailNewTo] MEMO,
    [colorPM1] LONG,
    [colorPM2] LONG,
    [colorPM3] LONG,
    [colorPM4] LONG,
    [colorWO1] LONG,
    [colorWO2] LONG,
    [colorWO3] LONG,
    [colorWO4] LONG,
    [colorWO5] LONG,
    [colorWO6] LONG,
    [colorContract1] LONG,
    [colorContract2] LONG,
    [colorContract3] LONG,
    [UseClassic] YESNO,
    [WOPartsLines] SHORT,
    [WOStepsLine] SHORT,
    [WOSignLines] SHORT,
    [PMPartsLines] SHORT,
    [PMStepsLines] SHORT,
    [PMSignLines] SHORT,
    [HeaderColor] LONG
);
