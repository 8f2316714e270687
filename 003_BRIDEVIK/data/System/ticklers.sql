-- BRIDEVIK's tickler database, system\ticklers.mdb, in Jet's DDL (the typed DataSet TicklersDataSet).
-- The build runs this script into app\System\ticklers.mdb through the Jet stand-in (tools\MakeDb).

CREATE TABLE [Tickler] (
    [Date_Created] DATETIME,
    [Date_Event] DATETIME,
    [Assigned_to] TEXT(90),
    [Details] TEXT(180),
    [ID] COUNTER NOT NULL,
    [Tenant] TEXT(90),
    [Activity] TEXT(50),
    [Title] TEXT(50),
    [Priority] TEXT(50),
    [Last_Update] DATETIME,
    [Use_Banner] YESNO DEFAULT 0,
    [Time] DATETIME,
    [SpecificTime] YESNO DEFAULT 0,
    [AlarmTime] LONG,
    [Completed] YESNO DEFAULT 0,
    CONSTRAINT [PrimaryKey] PRIMARY KEY ([ID])
);
