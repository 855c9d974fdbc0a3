-- AMDBv3.sql: schema of the AMDBv3 database that the archive suite works on (jobs, schedules,
-- extensions, exclusions, pre/post job tasks, running jobs, settings, archived files).
-- Worked out from the typed DataSets and TableAdapters of the parts (column names, types, keys,
-- nullability, and the SELECT/INSERT/UPDATE/DELETE text of the adapters). Written so that SQLite runs
-- it as it stands. The SQL Server stand-in (stubs/SqlServerStandIn) loads it into a new database.
-- Type notes: identity keys are INTEGER PRIMARY KEY AUTOINCREMENT. NVARCHAR(4000) stands for the
-- unlimited (MAX) text of the DataSets. Text columns are COLLATE NOCASE, as the default collation
-- of SQL Server compares case-insensitively. The code calls no stored procedures and needs no seed
-- rows: the SETTINGS rows it needs are added by DatabaseInitializer (ArchiveManagerUI, ArchiveManagerService).

-- Job definitions and schedules: ArchiveManagerUI ScheduledJobsAdapter, ArchiveManagerService
-- JobsScheduledAdapter, MigrateUtility JobsTableAdapter. The ReturnUtility DataSet holds the same
-- columns less Control_ArchiveAllFiles.
CREATE TABLE IF NOT EXISTS JOBS_SCHEDULED (
    Job_Name NVARCHAR(100) COLLATE NOCASE NOT NULL PRIMARY KEY,
    Job_Sources NVARCHAR(4000) COLLATE NOCASE NOT NULL,
    Job_Destinations NVARCHAR(4000) COLLATE NOCASE NOT NULL,
    Job_ArchiveLocation NVARCHAR(4000) COLLATE NOCASE NOT NULL,
    Control_ArchiveDays INTEGER NOT NULL,
    Control_ArchiveMonths INTEGER NOT NULL,
    Control_ArchiveYears INTEGER NOT NULL,
    Control_UseModified BIT NOT NULL,
    Control_MigrateType INTEGER NOT NULL,
    Control_DeleteEmpty BIT NOT NULL,
    Control_Utilization INTEGER NOT NULL,
    Control_Archivetext NVARCHAR(50) COLLATE NOCASE NOT NULL,
    Control_Schedule_Type INTEGER NOT NULL,
    Control_Schedule_Time DATETIME NOT NULL,
    Control_Schedule_Weekly_Days NVARCHAR(100) COLLATE NOCASE NULL,
    Control_Schedule_Once_Date DATETIME NULL,
    Control_Schedule_Monthly_DayInst INTEGER NULL,
    Control_Schedule_Monthly_Day INTEGER NULL,
    Control_RunNow BIT NULL,
    Control_Notify_Addresses NVARCHAR(4000) COLLATE NOCASE NULL,
    Control_Job_Type INTEGER NOT NULL,
    Control_TestRun BIT NOT NULL,
    Control_ArchiveNoExten BIT NOT NULL,
    Stats_LastRunResult INTEGER NOT NULL,
    Control_ArchiveAllFiles BIT NULL
);

-- Jobs the service is running now, with their progress counters.
CREATE TABLE IF NOT EXISTS JOBS_RUNNING (
    Job_Name NVARCHAR(100) COLLATE NOCASE NOT NULL PRIMARY KEY,
    Control_ArchiveDate DATETIME NULL,
    Control_ShouldRun BIT NULL,
    Control_IsRunning BIT NULL,
    Stats_Status NVARCHAR(100) COLLATE NOCASE NULL,
    Stats_CurrentItem NVARCHAR(4000) COLLATE NOCASE NULL,
    Stats_FileCountChecked BIGINT NULL,
    Stats_FileCountMigrated BIGINT NULL,
    Stats_FileSizeChecked BIGINT NULL,
    Stats_FileSizeMigrated BIGINT NULL,
    Stats_ErrorCount BIGINT NULL,
    Stats_StartTime DATETIME NULL
);

-- Global list of file extensions (ExtensionsForm).
CREATE TABLE IF NOT EXISTS EXTENSIONS (
    Extension NVARCHAR(10) COLLATE NOCASE NOT NULL PRIMARY KEY,
    Include BIT NULL
);

-- Per-job extensions (JobExtensionForm).
CREATE TABLE IF NOT EXISTS JOBEXTINST (
    _id INTEGER PRIMARY KEY AUTOINCREMENT,
    Job_name NVARCHAR(150) COLLATE NOCASE NOT NULL,
    Extension NVARCHAR(20) COLLATE NOCASE NOT NULL,
    Include BIT NOT NULL,
    xcvxcv NVARCHAR(50) COLLATE NOCASE NULL
);

-- Paths left out of archiving, for one job or (Apply_All) for all.
CREATE TABLE IF NOT EXISTS EXCLUSIONS (
    _id INTEGER PRIMARY KEY AUTOINCREMENT,
    Apply_All BIT NOT NULL,
    Job_name NVARCHAR(100) COLLATE NOCASE NOT NULL,
    Path NVARCHAR(4000) COLLATE NOCASE NOT NULL
);

-- Commands run before a job (JobTaskForm).
CREATE TABLE IF NOT EXISTS TASKS_PREJOB (
    _id INTEGER PRIMARY KEY AUTOINCREMENT,
    Job_Name NVARCHAR(100) COLLATE NOCASE NOT NULL,
    Wait BIT NOT NULL,
    Command NVARCHAR(4000) COLLATE NOCASE NOT NULL
);

-- Commands run after a job (JobTaskForm).
CREATE TABLE IF NOT EXISTS TASKS_POSTJOB (
    _id INTEGER PRIMARY KEY AUTOINCREMENT,
    Job_Name NVARCHAR(100) COLLATE NOCASE NOT NULL,
    Wait BIT NOT NULL,
    Command NVARCHAR(4000) COLLATE NOCASE NOT NULL
);

-- Global settings, one row per key. A row uses whichever value columns its key needs.
CREATE TABLE IF NOT EXISTS SETTINGS (
    _setting NVARCHAR(300) COLLATE NOCASE NOT NULL PRIMARY KEY,
    _txtvalue NVARCHAR(300) COLLATE NOCASE NULL,
    _intvalue BIGINT NULL,
    _boolvalue BIT NULL,
    _timevalue DATETIME NULL
);

-- Archived files (AMReporting _FILESTableAdapter). Text lengths are not given by the code.
CREATE TABLE IF NOT EXISTS _FILES (
    _ID INTEGER PRIMARY KEY AUTOINCREMENT,
    _JOBID BIGINT NOT NULL,
    _FILENAME NVARCHAR(4000) COLLATE NOCASE NOT NULL,
    _PATH NVARCHAR(4000) COLLATE NOCASE NOT NULL,
    _SIZE BIGINT NOT NULL,
    _TYPE NVARCHAR(4000) COLLATE NOCASE NOT NULL
);
