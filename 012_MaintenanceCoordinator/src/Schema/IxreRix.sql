-- IxreRix.mdb: the tables and columns the parts use, in Jet DDL, before the updates of evlaTia run
CREATE TABLE [Counts] (
    [CntDate] DATETIME,
    [Line] TEXT(255),
    [CountValue] DOUBLE
);
CREATE TABLE [IssueAssign] (
    [AssignID] COUNTER PRIMARY KEY,
    [ItemType] LONG,
    [QItem] TEXT(255),
    [AssetID] LONG
);
CREATE TABLE [IssueParts] (
    [UniqueID] COUNTER PRIMARY KEY,
    [IssueID] LONG,
    [CheckedOut] YESNO,
    [QtyUsed] DOUBLE,
    [Description] TEXT(255),
    [PartCnt] LONG
);
CREATE TABLE [Issues] (
    [IssueID] COUNTER PRIMARY KEY,
    [IssueType] SHORT,
    [AssetName] TEXT(40),
    [Line] TEXT(40),
    [Issue] TEXT(40),
    [ReportedBy] TEXT(40),
    [DownTime] LONG,
    [TxTime] TEXT(10),
    [Status] TEXT(18),
    [AssignedTo] TEXT(40),
    [IsCompleted] YESNO,
    [Manager] TEXT(40),
    [Crew] TEXT(20),
    [CompletionNotes] MEMO,
    [DateResolved] DATETIME,
    [IssueDetails] MEMO,
    [AssetID] LONG,
    [History] SHORT,
    [Classification] TEXT(30),
    [ContactName] TEXT(40),
    [ContactPhone] TEXT(20),
    [ContactEmail] MEMO,
    [EmployID] LONG,
    [Emailed] YESNO,
    [HasWO] YESNO,
    [WorkID] LONG,
    [SavedHistory] YESNO,
    [Reference] TEXT(20),
    [Location] TEXT(30),
    [ItemType] SHORT,
    [IssueDate] DATETIME,
    [IssueTime] LONG,
    [IssueMemo] TEXT(250),
    [intTime] LONG,
    [Date] DATETIME,
    [UniqueID] LONG
);
CREATE TABLE [IssueSettings] (
    [SettingsID] COUNTER PRIMARY KEY,
    [NextNo] LONG,
    [UsePrefix] YESNO,
    [UseEMail] YESNO,
    [EMailAddress] MEMO,
    [IssueStatus] TEXT(20)
);
