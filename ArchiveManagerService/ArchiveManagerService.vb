' Runs as a Windows service that polls a SQL Server database every five seconds and starts archive
' jobs on background threads when their schedule is due. OnStart reads the root folder and
' connection string from the registry, points every table adapter at that connection, prepares the
' database and starts PollTimer. On the first Elapsed tick the service waits for the server,
' resets the running-jobs table and checks the license setting through doTheMagic. Every later
' tick refills all tables and then calls CheckIf_ScheduledJobIsTime, updateSupervisors and
' ProcessJobTasks in that order. Each launched job is held in scheduledJobs or simpleJobs and
' mirrored by a JOBS_RUNNING row that carries its progress both ways until a stale heartbeat
' removes it.
Imports System.Data.SqlClient
Imports System.Timers
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ArchiveManagerService
    Inherits System.ServiceProcess.ServiceBase

    ''' <summary>
    ''' Container that Dispose releases; InitializeComponent does not add any component to it.
    ''' </summary>
    Dim components As System.ComponentModel.IContainer
    ''' <summary>
    ''' In-memory copy of every table. Each polling tick refills it, and all status changes are
    ''' written back from it through the adapters below.
    ''' </summary>
    Friend WithEvents DataSet As Archive_Manager_Service.AMDBv3DataSet
    ''' <summary>
    ''' Each of the eight adapters fills and saves one DataSet table. OnStart replaces all of their
    ''' connection strings with the one read from the registry, so no Fill or Update may run before
    ''' OnStart has done that.
    ''' </summary>
    Friend WithEvents ExclusionsAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.EXCLUSIONSTableAdapter
    Friend WithEvents ExtensionsAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.EXTENSIONSTableAdapter
    Friend WithEvents JobExtInstAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBEXTINSTTableAdapter
    Friend WithEvents JobsRunningAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBS_RUNNINGTableAdapter
    Friend WithEvents JobsScheduledAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter
    Friend WithEvents SettingsAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.SETTINGSTableAdapter
    Friend WithEvents PostJobTasksAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.TASKS_POSTJOBTableAdapter
    Friend WithEvents PreJobTasksAdapter As Archive_Manager_Service.AMDBv3DataSetTableAdapters.TASKS_PREJOBTableAdapter
    ''' <summary>
    ''' Fires every 5000 ms and is handled by OnTimedEvent. A System.Timers.Timer raises Elapsed on
    ''' thread-pool threads, so a new tick can start while an earlier one is still working;
    ''' inProcedure makes such a tick return without doing anything.
    ''' </summary>
    Friend WithEvents PollTimer As System.Timers.Timer
    ''' <summary>
    ''' Stays 0 until doTheMagic accepts the license string, then holds its third field as an
    ''' Integer. It is copied into ResultCode of every ArchiveJob that is launched.
    ''' </summary>
    Dim SettingsMagicNumber As Integer = 0
    ''' <summary>
    ''' Starts as the default target name and is replaced by the second license field once
    ''' doTheMagic accepts the license. CStr of it becomes LimitMode for each ArchiveJob.
    ''' </summary>
    Public _targetName As Object = StringConstants.DefaultTargetName
    ''' <summary>
    ''' doTheMagic compares the fourth license field against this value; a smaller field makes it
    ''' return 1, which OnTimedEvent treats as expired.
    ''' </summary>
    Public startTicks As Long = 634261042400000000
    ''' <summary>
    ''' ArchiveJob instances whose threads have been started. updateSupervisors pushes their
    ''' progress into JOBS_RUNNING each tick and removes an entry once its row's heartbeat goes
    ''' stale.
    ''' </summary>
    Public scheduledJobs As New ArrayList
    ''' <summary>
    ''' ArchiveJob2 instances started by CheckIf_ScheduledJobIsTime, synchronised and removed by
    ''' updateSupervisors in the same way as scheduledJobs.
    ''' </summary>
    Public simpleJobs As New ArrayList
    ''' <summary>
    ''' Set while a tick is working and cleared when it ends. A tick that finds it True skips all
    ''' work, so the long setup wait and the polling steps do not run twice at once.
    ''' </summary>
    Dim inProcedure As Boolean = False
    ''' <summary>
    ''' Base folder from the registry. The log folder and every job log path are built by appending
    ''' constants to it.
    ''' </summary>
    Dim RootPath As String
    ''' <summary>
    ''' Holds a SQL connection string, not a file path. It is used both for the adapters and for the
    ''' raw SqlConnection test in OnTimedEvent.
    ''' </summary>
    Dim DataBaseFile As String
    ''' <summary>
    ''' Read from the registry in OnStart (False when missing or not "True"/"False") and passed on
    ''' as LoggingEnabled to every ArchiveJob.
    ''' </summary>
    Public autoStartEnabled As Boolean = False
    Public serviceMode As ServiceMode
    Public isLogging As Boolean = False
    Public isDebugMode As Boolean = False
    ''' <summary>
    ''' False until the first tick finishes its setup branch. From then on each tick takes the
    ''' polling branch of OnTimedEvent.
    ''' </summary>
    Public isSetupDone As Boolean = False
    ''' <summary>
    ''' Read from the registry in OnStart and set to False when the value is missing or cannot be
    ''' parsed. Launched jobs take their verbosity from the SETTINGS table instead.
    ''' </summary>
    Public isVerbose As Boolean = False

#Region " Windows Service Designer generated code "

    ''' <summary>
    ''' Builds the DataSet, adapters and timer through InitializeComponent, so they exist before the
    ''' service controller calls OnStart.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Service Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    'UserService overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base class is disposed even when disposing the
        ' component container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ' The main entry point for the process
    <System.Diagnostics.DebuggerNonUserCode()> _
    <MTAThread()> _
    Shared Sub Main()
        ' Process entry point. ServiceBase.Run hands the service object to the service control
        ' manager and blocks until the service stops.
        Dim ServicesToRun() As System.ServiceProcess.ServiceBase

        ' More than one user Service may run within the same process. To add
        ' another service to this process, change the following line to
        ' create a second service object.
        ServicesToRun = New System.ServiceProcess.ServiceBase() {New ArchiveManagerService}

        System.ServiceProcess.ServiceBase.Run(ServicesToRun)
    End Sub

    'Required by the Windows Service Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        '
        'DataSet
        '
        Me.DataSet = New Archive_Manager_Service.AMDBv3DataSet
        '
        'ExclusionsAdapter
        '
        Me.ExclusionsAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.EXCLUSIONSTableAdapter
        '
        'ExtensionsAdapter
        '
        Me.ExtensionsAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.EXTENSIONSTableAdapter
        '
        'JobExtInstAdapter
        '
        Me.JobExtInstAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBEXTINSTTableAdapter
        '
        'JobsRunningAdapter
        '
        Me.JobsRunningAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBS_RUNNINGTableAdapter
        '
        'JobsScheduledAdapter
        '
        Me.JobsScheduledAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.JOBS_SCHEDULEDTableAdapter
        '
        'SettingsAdapter
        '
        Me.SettingsAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.SETTINGSTableAdapter
        '
        'PostJobTasksAdapter
        '
        Me.PostJobTasksAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.TASKS_POSTJOBTableAdapter
        '
        'PreJobTasksAdapter
        '
        Me.PreJobTasksAdapter = New Archive_Manager_Service.AMDBv3DataSetTableAdapters.TASKS_PREJOBTableAdapter
        '
        'PollTimer
        '
        Me.PollTimer = New System.Timers.Timer
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PollTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'DataSet
        '
        Me.DataSet.DataSetName = StringConstants.DataSetName
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExclusionsAdapter
        '
        Me.ExclusionsAdapter.ClearBeforeFill = True
        '
        'ExtensionsAdapter
        '
        Me.ExtensionsAdapter.ClearBeforeFill = True
        '
        'JobExtInstAdapter
        '
        Me.JobExtInstAdapter.ClearBeforeFill = True
        '
        'JobsRunningAdapter
        '
        Me.JobsRunningAdapter.ClearBeforeFill = True
        '
        'JobsScheduledAdapter
        '
        Me.JobsScheduledAdapter.ClearBeforeFill = True
        '
        'SettingsAdapter
        '
        Me.SettingsAdapter.ClearBeforeFill = True
        '
        'PostJobTasksAdapter
        '
        Me.PostJobTasksAdapter.ClearBeforeFill = True
        '
        'PreJobTasksAdapter
        '
        Me.PreJobTasksAdapter.ClearBeforeFill = True
        '
        'PollTimer
        '
        Me.PollTimer.Interval = 5000
        '
        'ArchiveManagerService
        '
        Me.ServiceName = StringConstants.ServiceName
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PollTimer, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

    ''' <summary>
    ''' Reads configuration from the registry, connects the adapters, prepares the database and
    ''' starts polling. If database setup fails, an error event is written and the service stops
    ''' without ever starting the timer.
    ''' </summary>
    Protected Overrides Sub OnStart(ByVal args() As String)
        Dim DBResult As Exception
        ' Registry.GetValue returns Nothing when the key itself is missing and the given default
        ' when only the value is missing; the If operator covers the first case so that RootPath
        ' always ends up with at least the default.
        RootPath = CStr(If(My.Computer.Registry.GetValue(StringConstants.RootPathKey, StringConstants.RootPathValue, StringConstants.RootPathDefault), StringConstants.RootPathDefault))
        ' The log folder is created here when missing, so that job logs and log cleanup have an
        ' existing directory; CreateDirectory also creates any missing parent folders.
        If My.Computer.FileSystem.DirectoryExists(RootPath & StringConstants.LogFolderCheck) = False Then
            My.Computer.FileSystem.CreateDirectory(RootPath & StringConstants.LogFolderCreate)
        End If
        ' Read with the same fallback as RootPath. The string is used as a connection string, not
        ' opened as a file.
        DataBaseFile = CStr(If(My.Computer.Registry.GetValue(StringConstants.DatabaseKey, StringConstants.DatabaseValue, StringConstants.DatabaseDefault), StringConstants.DatabaseDefault))
        ' All eight adapters get the same connection string, and this must come before
        ' DatabaseInitializer runs or any Fill or Update is called.
        ExclusionsAdapter.Connection.ConnectionString = DataBaseFile
        ExtensionsAdapter.Connection.ConnectionString = DataBaseFile
        JobExtInstAdapter.Connection.ConnectionString = DataBaseFile
        JobsRunningAdapter.Connection.ConnectionString = DataBaseFile
        JobsScheduledAdapter.Connection.ConnectionString = DataBaseFile
        SettingsAdapter.Connection.ConnectionString = DataBaseFile
        PostJobTasksAdapter.Connection.ConnectionString = DataBaseFile
        PreJobTasksAdapter.Connection.ConnectionString = DataBaseFile

        ' The initializer gets the connection string and this service as its data store. Its
        ' result is cast to Exception, and Nothing means the database is ready.
        Dim initializer As New DatabaseInitializer
        initializer.ConnectionString = DataBaseFile
        initializer.DataStore = Me
        DBResult = CType(initializer.InitializeDatabase(), Exception)
        If DBResult Is Nothing Then
            Try
                ' Boolean.Parse accepts only "True" or "False" (ignoring case and surrounding
                ' white space) and throws on anything else, including Nothing from a missing key;
                ' every such case falls back to False.
                autoStartEnabled = Boolean.Parse(CStr(My.Computer.Registry.GetValue(StringConstants.AutoStartKey, StringConstants.AutoStartValue, StringConstants.AutoStartDefault)))
            Catch ex As Exception
                autoStartEnabled = False
            End Try
            Try
                isVerbose = Boolean.Parse(CStr(My.Computer.Registry.GetValue(StringConstants.VerboseKey, StringConstants.VerboseValue, StringConstants.VerboseDefault)))
            Catch ex As Exception
                isVerbose = False
            End Try
            ' Enabling the timer already starts it; Interval is set again to the same 5000 ms, and
            ' Start has the same effect as Enabled = True.
            PollTimer.Enabled = True
            PollTimer.Interval = 5000
            PollTimer.Start()
        Else
            ' Writes event 1000 with the initializer's exception message and stops the service;
            ' the timer is never started on this path.
            System.Diagnostics.EventLog.WriteEntry(StringConstants.StartEventSource, StringConstants.StartDatabaseError & DBResult.Message, EventLogEntryType.Error, 1000)
            Me.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Checks the license stored in SETTINGS and returns 0, 1 or 2. The setting is decrypted with
    ''' TripleDesCipher and split on "/" into at least four fields: product code, owner name, an
    ''' integer and a number compared with startTicks. It returns 0 when the product code differs
    ''' from ProductCode or the owner field differs from the owner setting, 1 when the fourth field
    ''' is below startTicks, and 2 otherwise. For example, a string like X/Owner/7/N, where X
    ''' matches the product code and Owner matches the owner setting, sets SettingsMagicNumber to 7
    ''' and returns 1 or 2 depending on N.
    ''' </summary>
    Private Function doTheMagic() As Integer
        ' Rows.Find uses the SETTINGS primary key. If the row is missing it returns Nothing and
        ' the next line throws, and that exception reaches OnTimedEvent.
        Dim SettingsRow As DataRow = DataSet.SETTINGS.Rows.Find(StringConstants.LicenseSettingKey)
        Dim DecryptorKey As New TripleDesCipher
        Dim DecryptedKey As String = DecryptorKey.Decrypt(CStr(SettingsRow.Item(StringConstants.LicenseSettingColumn)))
        Dim sKeyArray() As String
        ' A string with fewer than four "/" fields makes the index reads below throw
        ' IndexOutOfRangeException.
        sKeyArray = DecryptedKey.Split("/"c)
        ' The owner row is looked up before the product check, but it is only compared when the
        ' product code matches.
        SettingsRow = DataSet.SETTINGS.Rows.Find(StringConstants.OwnerSettingKey)
        If sKeyArray(0).ToString() <> StringConstants.ProductCode Then
            Return 0
        End If
        If SettingsRow.Item(StringConstants.OwnerSettingColumn).ToString() <> sKeyArray(1).ToString() Then
            Return 0
        End If
        ' The shared fields are only changed after both checks pass, so a rejected license leaves
        ' _targetName and SettingsMagicNumber at their defaults.
        _targetName = sKeyArray(1)
        SettingsMagicNumber = CInt(sKeyArray(2))
        ' Parsed as Double; startTicks is widened from Long to Double for the comparison, which
        ' can lose precision at this size.
        Dim expiration As Double = CDbl(sKeyArray(3))
        If expiration < startTicks Then
            Return 1
        Else
            Return 2
        End If

    End Function

    ''' <summary>
    ''' For each scheduled job that has no JOBS_RUNNING row, decides whether to launch it on this
    ''' tick. A set run-now flag launches it at once and clears the flag. Otherwise schedule type 0
    ''' fires on one date, type 1 on listed weekdays, and type 2 on the first or last given weekday
    ''' of the month, each only while the configured time lies within the next minute. A launch
    ''' builds the extension and exclusion lists, creates an ArchiveJob (job type 0) or ArchiveJob2
    ''' (job type 1), saves a new JOBS_RUNNING row and starts the job on its own thread.
    ''' </summary>
    Private Sub CheckIf_ScheduledJobIsTime()
        Dim bool_JobRunning As Boolean = False
        Dim currentTime As Date = Date.Now
        Dim isDisabled As Boolean = False
        Dim startTime As Date
        Dim weekOfMonth As Integer
        Dim dayOfWeek As Integer = 0
        Dim weekDayList As Array
        Dim y As Integer = 0

        ' Any exception thrown inside this loop (bad casts, missing settings rows, unparsable
        ' dates) ends the loop for the remaining jobs on this tick; OnTimedEvent logs it and the
        ' next tick starts again.
        For Each oScheduledJob As DataRow In DataSet.JOBS_SCHEDULED.Rows
            ' Reset for every row because the cutoff calculation below subtracts from currentTime;
            ' without this, one job's offsets would carry into the next job's cutoff.
            currentTime = Date.Now
            ' A scheduled job counts as running while a primary-key lookup on JOBS_RUNNING with
            ' its id finds a row; such jobs are skipped entirely, which keeps a job from running
            ' twice.
            If DataSet.JOBS_RUNNING.Rows.Find(oScheduledJob(StringConstants.ScheduledJobId)) Is Nothing Then
                bool_JobRunning = False
            Else
                bool_JobRunning = True
            End If
            ' Makes a timestamp for log file names. The colons and slashes produced by the current
            ' culture are turned into dashes, so a time such as 10:05:07 becomes 10-05-07;
            ' separators of other cultures are left as they are.
            Dim processID As String = DateTime.Now.ToString
            processID = processID.Replace(":", "-")
            processID = processID.Replace("/", "-")
            If bool_JobRunning = False Then
                ' CStr of a DBNull value throws InvalidCastException, so the run-now column must
                ' hold a value on every scheduled row.
                Dim JSched As Boolean = Boolean.Parse(CStr(oScheduledJob(StringConstants.RunNowFlag)))
                If JSched.Equals(True) Then
                    ' The run-now flag is cleared and saved before the job starts. Each tick
                    ' refills the table from the database, so a flag that was only cleared in
                    ' memory would launch the job again on the next tick.
                    oScheduledJob(StringConstants.RunNowReset) = False
                    oScheduledJob.EndEdit()
                    JobsScheduledAdapter.Update(DataSet.JOBS_SCHEDULED)

                    ' Lists built fresh for this launch and handed to the job, so no two jobs
                    ' share them.
                    Dim ActiveExtensionsCopy As New ArrayList
                    Dim ExclusionsCopy As New ArrayList
                    For Each ExtensionsRow As DataRow In DataSet.EXTENSIONS.Rows
                        ' Equals(True) on a boxed column value is True only for a Boolean True;
                        ' DBNull or any other type counts as disabled.
                        If ExtensionsRow(StringConstants.NowExtEnabled).Equals(True) Then
                            ActiveExtensionsCopy.Add(ExtensionsRow.Item(StringConstants.NowExtName))
                        End If
                    Next
                    ' Per-job rows adjust the global list. Each matching row first removes its
                    ' named extension, then adds its add-name when the include flag is True. For
                    ' example, globals {doc, pdf} with a row for pdf that does not include gives
                    ' {doc}, and a row for xls that includes gives {doc, xls}. ArrayList.Remove
                    ' drops only the first equal entry and does nothing when there is none.
                    For Each ExtensionRow As DataRow In DataSet.JOBEXTINST.Rows
                        If ExtensionRow(StringConstants.NowJobExtJob).ToString.Equals(oScheduledJob.Item(StringConstants.NowJobId).ToString) Then
                            ActiveExtensionsCopy.Remove(ExtensionRow.Item(StringConstants.NowJobExtName))
                            If ExtensionRow(StringConstants.NowJobExtInclude).Equals(True) Then
                                ActiveExtensionsCopy.Add(ExtensionRow.Item(StringConstants.NowJobExtAddName))
                            End If
                        End If
                    Next
                    ' A path is excluded when it is global or belongs to this job. Or evaluates
                    ' both sides, so the job column is read even for global rows.
                    For Each oExclusion As DataRow In DataSet.EXCLUSIONS.Rows
                        If oExclusion(StringConstants.NowExclGlobal).Equals(True) Or oExclusion.Item(StringConstants.NowExclJob).Equals(oScheduledJob.Item(StringConstants.NowExclJobId)) Then
                            ExclusionsCopy.Add(oExclusion.Item(StringConstants.NowExclPath))
                        End If
                    Next
                    ' Second running check with the JOBS_RUNNING lookup key constant used at
                    ' launch; Continue For skips this job without launching it.
                    If Not DataSet.JOBS_RUNNING.Rows.Find(oScheduledJob.Item(StringConstants.NowRunningId)) Is Nothing Then
                        Continue For
                    End If
                    ' Equals compares both type and value of the boxed column, so only an Int32 0
                    ' selects ArchiveJob. Any job-type value that matches neither branch launches
                    ' nothing, and the run-now flag has still been cleared.
                    If oScheduledJob.Item(StringConstants.NowJobType).Equals(0) Then
                        ' The cutoff is the tick time minus the job's years, then months, then
                        ' days, negated through late binding. AddMonths clamps the day, so a
                        ' day-31 time moved into a 30-day month lands on day 30 before the days
                        ' are taken off.
                        currentTime = currentTime.AddYears(-oScheduledJob.Item(StringConstants.NowJobYears))
                        currentTime = currentTime.AddMonths(-oScheduledJob.Item(StringConstants.NowJobMonths))
                        currentTime = currentTime.AddDays(-oScheduledJob.Item(StringConstants.NowJobDays))
                        Dim newScheduledJob As New ArchiveJob
                        newScheduledJob.JobName = CStr(oScheduledJob.Item(StringConstants.NowJobName))
                        ' Sources and targets are ";"-separated. An empty column gives a
                        ' one-element array holding "", and a trailing ";" gives an empty last
                        ' entry.
                        newScheduledJob.SourceDirs = oScheduledJob.Item(StringConstants.NowJobSources).ToString.Split(";"c)
                        newScheduledJob.TargetDirs = oScheduledJob.Item(StringConstants.NowJobTargets).ToString.Split(";"c)
                        newScheduledJob.BackupFolder = CStr(oScheduledJob.Item(StringConstants.NowJobBackup))
                        newScheduledJob.CutoffDate = currentTime
                        newScheduledJob.UseWriteTime = CBool(oScheduledJob.Item(StringConstants.NowJobWriteTime))
                        newScheduledJob.DuplicateAction = CInt(oScheduledJob.Item(StringConstants.NowJobDuplicates))
                        newScheduledJob.IncludeSubfolders = CBool(oScheduledJob.Item(StringConstants.NowJobSubfolders))
                        newScheduledJob.ThrottleMs = CInt(oScheduledJob.Item(StringConstants.NowJobThrottle))
                        newScheduledJob.ArchiveSuffix = CStr(oScheduledJob.Item(StringConstants.NowJobSuffix))
                        newScheduledJob.AllowExtensionless = CBool(oScheduledJob.Item(StringConstants.NowJobExtensionless))
                        ' The job receives these ArrayList instances themselves, built only for
                        ' this launch.
                        newScheduledJob.ExcludedFolders = ExclusionsCopy
                        newScheduledJob.AllowedExtensions = ActiveExtensionsCopy
                        newScheduledJob.DeleteSource = CBool(oScheduledJob.Item(StringConstants.NowJobDeleteSource))
                        ' Gives the job a reference back to this service.
                        newScheduledJob.Store = Me
                        ' Still 0 if doTheMagic never reached the point where it sets this value.
                        newScheduledJob.ResultCode = SettingsMagicNumber
                        newScheduledJob.LimitMode = CStr(_targetName)
                        ' Log name = RootPath + prefix + the job's log name + a space + the
                        ' timestamp + extension. The timestamp has one-second resolution, so two
                        ' launches in the same second differ only when their log names differ.
                        newScheduledJob.LogPath = RootPath & StringConstants.NowJobLogPrefix & oScheduledJob.Item(StringConstants.NowJobLogName) & " " & processID & StringConstants.NowJobLogExtension
                        newScheduledJob.NotificationRecipients = CStr(oScheduledJob.Item(StringConstants.NowJobRecipients))
                        ' Reads the verbosity setting at every launch. A missing SETTINGS row
                        ' makes Find return Nothing and the indexer throw, which aborts this tick.
                        newScheduledJob.VerboseLog = Boolean.Parse(CStr(DataSet.SETTINGS.Rows.Find(StringConstants.NowJobVerboseKey)(StringConstants.NowJobVerboseColumn)))
                        ' Job logging follows the registry value read in OnStart, not a column of
                        ' the job row.
                        newScheduledJob.LoggingEnabled = autoStartEnabled
                        newScheduledJob.IncludeAll = CBool(oScheduledJob.Item(StringConstants.NowJobIncludeAll))

                        ' The running row starts with zero counters and active set to True. Its
                        ' start time is what updateSupervisors compares against five minutes when
                        ' it clears leftover rows after a restart.
                        Dim newScheduledRunningJob As DataRow
                        newScheduledRunningJob = DataSet.JOBS_RUNNING.NewRow
                        newScheduledRunningJob(StringConstants.NowRunJobId) = oScheduledJob.Item(StringConstants.NowRunSourceId)
                        newScheduledRunningJob(StringConstants.NowRunCutoff) = currentTime
                        newScheduledRunningJob(StringConstants.NowRunActive) = True
                        newScheduledRunningJob(StringConstants.NowRunFlag) = False
                        newScheduledRunningJob(StringConstants.NowRunStep) = StringConstants.NowRunStepValue
                        newScheduledRunningJob(StringConstants.NowRunStatus) = StringConstants.NowRunStatusValue
                        newScheduledRunningJob(StringConstants.NowRunCount1) = 0
                        newScheduledRunningJob(StringConstants.NowRunCount2) = 0
                        newScheduledRunningJob(StringConstants.NowRunCount3) = 0
                        newScheduledRunningJob(StringConstants.NowRunCount4) = 0
                        newScheduledRunningJob(StringConstants.NowRunCount5) = 0
                        newScheduledRunningJob(StringConstants.NowRunStarted) = DateTime.Now
                        ' The row is inserted into the database before the thread starts, so
                        ' updateSupervisors can find it by job name on the next pass.
                        ' AcceptChanges then marks it unchanged, so later saves do not insert it
                        ' again.
                        DataSet.JOBS_RUNNING.Rows.Add(newScheduledRunningJob)
                        newScheduledRunningJob.EndEdit()
                        JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
                        DataSet.JOBS_RUNNING.AcceptChanges()

                        ' Added to the list before the thread starts so the job's progress is
                        ' tracked from the beginning. New threads are foreground by default, so an
                        ' unfinished job keeps the process alive.
                        scheduledJobs.Add(newScheduledJob)
                        Dim newJobThread As New Thread(AddressOf newScheduledJob.Run)
                        newJobThread.Priority = ThreadPriority.BelowNormal
                        newJobThread.Start()

                    ElseIf oScheduledJob.Item(StringConstants.NowJob2Type).Equals(1) Then
                        ' Same cutoff rule as the ArchiveJob branch: years, then months, then days
                        ' taken off the tick time.
                        currentTime = currentTime.AddYears(-oScheduledJob.Item(StringConstants.NowJob2Years))
                        currentTime = currentTime.AddMonths(-oScheduledJob.Item(StringConstants.NowJob2Months))
                        currentTime = currentTime.AddDays(-oScheduledJob.Item(StringConstants.NowJob2Days))
                        Dim newSimpleJob As New ArchiveJob2
                        newSimpleJob.JobName = CStr(oScheduledJob.Item(StringConstants.NowJob2Name))
                        newSimpleJob.JobKey = CStr(oScheduledJob.Item(StringConstants.NowJob2Key))
                        newSimpleJob.BackupSuffix = CStr(oScheduledJob.Item(StringConstants.NowJob2Backup))
                        newSimpleJob.CutoffTime = currentTime
                        ' The cancelled state is copied from the scheduled row when the job is
                        ' built.
                        newSimpleJob.IsCancelled = CBool(oScheduledJob.Item(StringConstants.NowJob2Cancelled))
                        newSimpleJob.ActionType = CInt(oScheduledJob.Item(StringConstants.NowJob2Action))
                        newSimpleJob.SleepMilliseconds = CInt(oScheduledJob.Item(StringConstants.NowJob2Sleep))
                        newSimpleJob.ArchiveTag = CStr(oScheduledJob.Item(StringConstants.NowJob2Tag))
                        ' ArchiveJob2 gets its reference to this service through Database rather
                        ' than Store.
                        newSimpleJob.Database = Me
                        ' Built like the ArchiveJob log name, using this branch's own prefix and
                        ' extension constants.
                        newSimpleJob.LogFilePath = RootPath & StringConstants.NowJob2LogPrefix & oScheduledJob.Item(StringConstants.NowJob2LogName) & " " & processID & StringConstants.NowJob2LogExtension
                        newSimpleJob.EmailRecipients = CStr(oScheduledJob.Item(StringConstants.NowJob2Recipients))
                        newSimpleJob.VerboseLogging = Boolean.Parse(CStr(DataSet.SETTINGS.Rows.Find(StringConstants.NowJob2VerboseKey)(StringConstants.NowJob2VerboseColumn)))

                        ' Running row for an ArchiveJob2 with the same initial values and save
                        ' order as the ArchiveJob branch.
                        Dim newScheduledRunningJob As DataRow
                        newScheduledRunningJob = DataSet.JOBS_RUNNING.NewRow
                        newScheduledRunningJob(StringConstants.NowRun2JobId) = oScheduledJob.Item(StringConstants.NowRun2SourceId)
                        newScheduledRunningJob(StringConstants.NowRun2Cutoff) = currentTime
                        newScheduledRunningJob(StringConstants.NowRun2Active) = True
                        newScheduledRunningJob(StringConstants.NowRun2Flag) = False
                        newScheduledRunningJob(StringConstants.NowRun2Step) = StringConstants.NowRun2StepValue
                        newScheduledRunningJob(StringConstants.NowRun2Status) = StringConstants.NowRun2StatusValue
                        newScheduledRunningJob(StringConstants.NowRun2Count1) = 0
                        newScheduledRunningJob(StringConstants.NowRun2Count2) = 0
                        newScheduledRunningJob(StringConstants.NowRun2Count3) = 0
                        newScheduledRunningJob(StringConstants.NowRun2Count4) = 0
                        newScheduledRunningJob(StringConstants.NowRun2Count5) = 0
                        newScheduledRunningJob(StringConstants.NowRun2Started) = DateTime.Now
                        DataSet.JOBS_RUNNING.Rows.Add(newScheduledRunningJob)
                        newScheduledRunningJob.EndEdit()
                        JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
                        DataSet.JOBS_RUNNING.AcceptChanges()

                        ' updateSupervisors finds this job's row through JobName in the same way.
                        simpleJobs.Add(newSimpleJob)
                        Dim newJobThread As New Thread(AddressOf newSimpleJob.Run)
                        newJobThread.Priority = ThreadPriority.BelowNormal
                        newJobThread.Start()

                    End If
                Else
                    ' Schedule type 0 runs once, at the date in the start-date column combined
                    ' with the time taken from the hour, minute and second columns. The comparison
                    ' with 0 is late-bound on the column value.
                    If oScheduledJob.Item(StringConstants.OnceScheduleType) = 0 Then
                        ' The time of day is removed from the parsed date by subtracting its hour,
                        ' minute and second. Each time column is then parsed as a date and only
                        ' its Hour, Minute or Second is added. For example, a date column at any
                        ' time plus an hour column of "14:00:00" and zero minutes and seconds
                        ' gives that date at 14:00:00.
                        startTime = Date.Parse(CStr(oScheduledJob.Item(StringConstants.OnceStartDate)))
                        startTime = startTime.AddHours(-startTime.Hour)
                        startTime = startTime.AddMinutes(-startTime.Minute)
                        startTime = startTime.AddSeconds(-startTime.Second)
                        startTime = startTime.AddHours(Date.Parse(CStr(oScheduledJob.Item(StringConstants.OnceStartHour))).Hour)
                        startTime = startTime.AddMinutes(Date.Parse(CStr(oScheduledJob.Item(StringConstants.OnceStartMinute))).Minute)
                        startTime = startTime.AddSeconds(Date.Parse(CStr(oScheduledJob.Item(StringConstants.OnceStartSecond))).Second)
                        ' The job launches on the first tick at which the start time lies strictly
                        ' between now and one minute from now, so it starts up to a minute early.
                        ' For example, with a start of 14:00:00, a tick at 13:59:03 passes because
                        ' 14:00:00 is below 14:00:03. If no tick falls inside that minute, for
                        ' example during the long setup wait, that run is missed.
                        If (startTime > Date.Now) And (startTime < Date.Now.AddMinutes(1)) Then
                            ' Builds the extension and exclusion lists with the same rules as the
                            ' run-now branch, using this branch's own column constants.
                            Dim ActiveExtensionsCopy As New ArrayList
                            Dim ExclusionsCopy As New ArrayList
                            For Each ExtensionsRow As DataRow In DataSet.EXTENSIONS.Rows
                                If ExtensionsRow(StringConstants.OnceExtEnabled).Equals(True) Then
                                    ActiveExtensionsCopy.Add(ExtensionsRow.Item(StringConstants.OnceExtName))
                                End If
                            Next
                            For Each ExtensionRow As DataRow In DataSet.JOBEXTINST.Rows
                                If ExtensionRow(StringConstants.OnceJobExtJob).ToString.Equals(oScheduledJob.Item(StringConstants.OnceJobId).ToString) Then
                                    ActiveExtensionsCopy.Remove(ExtensionRow.Item(StringConstants.OnceJobExtName))
                                    If ExtensionRow(StringConstants.OnceJobExtInclude).Equals(True) Then
                                        ActiveExtensionsCopy.Add(ExtensionRow.Item(StringConstants.OnceJobExtAddName))
                                    End If
                                End If
                            Next
                            For Each oExclusion As DataRow In DataSet.EXCLUSIONS.Rows
                                If oExclusion(StringConstants.OnceExclGlobal).Equals(True) Or oExclusion.Item(StringConstants.OnceExclJob).Equals(oScheduledJob.Item(StringConstants.OnceExclJobId)) Then
                                    ExclusionsCopy.Add(oExclusion.Item(StringConstants.OnceExclPath))
                                End If
                            Next
                            ' Once a launch has saved its JOBS_RUNNING row, later ticks that still
                            ' fall within the same minute stop here and at the check at the top of
                            ' the loop.
                            If Not DataSet.JOBS_RUNNING.Rows.Find(oScheduledJob.Item(StringConstants.OnceRunningId)) Is Nothing Then
                                Continue For
                            End If
                            ' currentTime here is still the tick time, not startTime, so the
                            ' cutoff counts back from the moment of launch.
                            If oScheduledJob.Item(StringConstants.OnceJobType).Equals(0) Then
                                currentTime = currentTime.AddYears(-oScheduledJob.Item(StringConstants.OnceJobYears))
                                currentTime = currentTime.AddMonths(-oScheduledJob.Item(StringConstants.OnceJobMonths))
                                currentTime = currentTime.AddDays(-oScheduledJob.Item(StringConstants.OnceJobDays))
                                Dim newScheduledJob As New ArchiveJob
                                newScheduledJob.JobName = CStr(oScheduledJob.Item(StringConstants.OnceJobName))
                                newScheduledJob.SourceDirs = oScheduledJob.Item(StringConstants.OnceJobSources).ToString.Split(";"c)
                                newScheduledJob.TargetDirs = oScheduledJob.Item(StringConstants.OnceJobTargets).ToString.Split(";"c)
                                newScheduledJob.BackupFolder = CStr(oScheduledJob.Item(StringConstants.OnceJobBackup))
                                newScheduledJob.CutoffDate = currentTime
                                newScheduledJob.UseWriteTime = CBool(oScheduledJob.Item(StringConstants.OnceJobWriteTime))
                                newScheduledJob.DuplicateAction = CInt(oScheduledJob.Item(StringConstants.OnceJobDuplicates))
                                newScheduledJob.IncludeSubfolders = CBool(oScheduledJob.Item(StringConstants.OnceJobSubfolders))
                                newScheduledJob.ThrottleMs = CInt(oScheduledJob.Item(StringConstants.OnceJobThrottle))
                                newScheduledJob.ArchiveSuffix = CStr(oScheduledJob.Item(StringConstants.OnceJobSuffix))
                                newScheduledJob.AllowExtensionless = CBool(oScheduledJob.Item(StringConstants.OnceJobExtensionless))
                                newScheduledJob.ExcludedFolders = ExclusionsCopy
                                newScheduledJob.AllowedExtensions = ActiveExtensionsCopy
                                newScheduledJob.DeleteSource = CBool(oScheduledJob.Item(StringConstants.OnceJobDeleteSource))
                                newScheduledJob.Store = Me
                                newScheduledJob.ResultCode = SettingsMagicNumber
                                newScheduledJob.LimitMode = CStr(_targetName)
                                newScheduledJob.LogPath = RootPath & StringConstants.OnceJobLogPrefix & oScheduledJob.Item(StringConstants.OnceJobLogName) & " " & processID & StringConstants.OnceJobLogExtension
                                newScheduledJob.NotificationRecipients = CStr(oScheduledJob.Item(StringConstants.OnceJobRecipients))
                                newScheduledJob.VerboseLog = Boolean.Parse(CStr(DataSet.SETTINGS.Rows.Find(StringConstants.OnceJobVerboseKey)(StringConstants.OnceJobVerboseColumn)))
                                newScheduledJob.LoggingEnabled = autoStartEnabled
                                newScheduledJob.IncludeAll = CBool(oScheduledJob.Item(StringConstants.OnceJobIncludeAll))

                                ' Running row for a one-time ArchiveJob, saved before its thread
                                ' starts.
                                Dim newScheduledRunningJob As DataRow
                                newScheduledRunningJob = DataSet.JOBS_RUNNING.NewRow
                                newScheduledRunningJob(StringConstants.OnceRunJobId) = oScheduledJob.Item(StringConstants.OnceRunSourceId)
                                newScheduledRunningJob(StringConstants.OnceRunCutoff) = currentTime
                                newScheduledRunningJob(StringConstants.OnceRunActive) = True
                                newScheduledRunningJob(StringConstants.OnceRunFlag) = False
                                newScheduledRunningJob(StringConstants.OnceRunStep) = StringConstants.OnceRunStepValue
                                newScheduledRunningJob(StringConstants.OnceRunStatus) = StringConstants.OnceRunStatusValue
                                newScheduledRunningJob(StringConstants.OnceRunCount1) = 0
                                newScheduledRunningJob(StringConstants.OnceRunCount2) = 0
                                newScheduledRunningJob(StringConstants.OnceRunCount3) = 0
                                newScheduledRunningJob(StringConstants.OnceRunCount4) = 0
                                newScheduledRunningJob(StringConstants.OnceRunCount5) = 0
                                newScheduledRunningJob(StringConstants.OnceRunStarted) = DateTime.Now
                                DataSet.JOBS_RUNNING.Rows.Add(newScheduledRunningJob)
                                newScheduledRunningJob.EndEdit()
                                JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
                                DataSet.JOBS_RUNNING.AcceptChanges()

                                scheduledJobs.Add(newScheduledJob)
                                Dim newJobThread As New Thread(AddressOf newScheduledJob.Run)
                                newJobThread.Priority = ThreadPriority.BelowNormal
                                newJobThread.Start()
                            ElseIf oScheduledJob.Item(StringConstants.OnceJob2Type).Equals(1) Then
                                currentTime = currentTime.AddYears(-oScheduledJob.Item(StringConstants.OnceJob2Years))
                                currentTime = currentTime.AddMonths(-oScheduledJob.Item(StringConstants.OnceJob2Months))
                                currentTime = currentTime.AddDays(-oScheduledJob.Item(StringConstants.OnceJob2Days))
                                Dim newSimpleJob As New ArchiveJob2
                                newSimpleJob.JobName = CStr(oScheduledJob.Item(StringConstants.OnceJob2Name))
                                newSimpleJob.JobKey = CStr(oScheduledJob.Item(StringConstants.OnceJob2Key))
                                newSimpleJob.BackupSuffix = CStr(oScheduledJob.Item(StringConstants.OnceJob2Backup))
                                newSimpleJob.CutoffTime = currentTime
                                newSimpleJob.IsCancelled = CBool(oScheduledJob.Item(StringConstants.OnceJob2Cancelled))
                                newSimpleJob.ActionType = CInt(oScheduledJob.Item(StringConstants.OnceJob2Action))
                                newSimpleJob.SleepMilliseconds = CInt(oScheduledJob.Item(StringConstants.OnceJob2Sleep))
                                newSimpleJob.ArchiveTag = CStr(oScheduledJob.Item(StringConstants.OnceJob2Tag))
                                newSimpleJob.Database = Me
                                newSimpleJob.LogFilePath = RootPath & StringConstants.OnceJob2LogPrefix & oScheduledJob.Item(StringConstants.OnceJob2LogName) & " " & processID & StringConstants.OnceJob2LogExtension
                                newSimpleJob.EmailRecipients = CStr(oScheduledJob.Item(StringConstants.OnceJob2Recipients))
                                newSimpleJob.VerboseLogging = Boolean.Parse(CStr(DataSet.SETTINGS.Rows.Find(StringConstants.OnceJob2VerboseKey)(StringConstants.OnceJob2VerboseColumn)))

                                ' Running row for a one-time ArchiveJob2, saved before its thread
                                ' starts.
                                Dim newScheduledRunningJob As DataRow
                                newScheduledRunningJob = DataSet.JOBS_RUNNING.NewRow
                                newScheduledRunningJob(StringConstants.OnceRun2JobId) = oScheduledJob.Item(StringConstants.OnceRun2SourceId)
                                newScheduledRunningJob(StringConstants.OnceRun2Cutoff) = currentTime
                                newScheduledRunningJob(StringConstants.OnceRun2Active) = True
                                newScheduledRunningJob(StringConstants.OnceRun2Flag) = False
                                newScheduledRunningJob(StringConstants.OnceRun2Step) = StringConstants.OnceRun2StepValue
                                newScheduledRunningJob(StringConstants.OnceRun2Status) = StringConstants.OnceRun2StatusValue
                                newScheduledRunningJob(StringConstants.OnceRun2Count1) = 0
                                newScheduledRunningJob(StringConstants.OnceRun2Count2) = 0
                                newScheduledRunningJob(StringConstants.OnceRun2Count3) = 0
                                newScheduledRunningJob(StringConstants.OnceRun2Count4) = 0
                                newScheduledRunningJob(StringConstants.OnceRun2Count5) = 0
                                newScheduledRunningJob(StringConstants.OnceRun2Started) = DateTime.Now
                                DataSet.JOBS_RUNNING.Rows.Add(newScheduledRunningJob)
                                newScheduledRunningJob.EndEdit()
                                JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
                                DataSet.JOBS_RUNNING.AcceptChanges()

                                simpleJobs.Add(newSimpleJob)
                                Dim newJobThread As New Thread(AddressOf newSimpleJob.Run)
                                newJobThread.Priority = ThreadPriority.BelowNormal
                                newJobThread.Start()
                            End If
                        End If
                    ElseIf oScheduledJob.Item(StringConstants.WeekScheduleType) = 1 Then
                        isDisabled = False
                        y = 0
                        ' Converts today's DayOfWeek to its integer through a string and back; the
                        ' value does not change.
                        dayOfWeek = Integer.Parse(CStr(CInt(DateTime.Now.DayOfWeek)))
                        weekDayList = oScheduledJob.Item(StringConstants.WeekDays).ToString.Split(";"c)
                        While y < weekDayList.Length
                            ' Integer.Parse throws on an empty or non-numeric entry, so a trailing
                            ' ";" in the list aborts this tick.
                            If Integer.Parse(CStr(weekDayList(y))).Equals(dayOfWeek) Then
                                isDisabled = True
                            End If
                            y += 1
                        End While
                        If isDisabled.Equals(True) Then
                            ' Today's date at the configured hour, minute and second, built with
                            ' the same subtract-then-add steps as the one-time schedule.
                            startTime = DateTime.Now
                            startTime = startTime.AddHours(-startTime.Hour)
                            startTime = startTime.AddMinutes(-startTime.Minute)
                            startTime = startTime.AddSeconds(-startTime.Second)
                            startTime = startTime.AddHours(Date.Parse(CStr(oScheduledJob.Item(StringConstants.WeekStartHour))).Hour)
                            startTime = startTime.AddMinutes(Date.Parse(CStr(oScheduledJob.Item(StringConstants.WeekStartMinute))).Minute)
                            startTime = startTime.AddSeconds(Date.Parse(CStr(oScheduledJob.Item(StringConstants.WeekStartSecond))).Second)
                            ' Same one-minute window before the start time as the one-time
                            ' schedule.
                            If (startTime > Date.Now) And (startTime < Date.Now.AddMinutes(1)) Then
                                Dim ActiveExtensionsCopy As New ArrayList
                                Dim ExclusionsCopy As New ArrayList
                                For Each ExtensionsRow As DataRow In DataSet.EXTENSIONS.Rows
                                    If ExtensionsRow(StringConstants.WeekExtEnabled).Equals(True) Then
                                        ActiveExtensionsCopy.Add(ExtensionsRow.Item(StringConstants.WeekExtName))
                                    End If
                                Next
                                For Each ExtensionRow As DataRow In DataSet.JOBEXTINST.Rows
                                    If ExtensionRow(StringConstants.WeekJobExtJob).ToString.Equals(oScheduledJob.Item(StringConstants.WeekJobId).ToString) Then
                                        ActiveExtensionsCopy.Remove(ExtensionRow.Item(StringConstants.WeekJobExtName))
                                        If ExtensionRow(StringConstants.WeekJobExtInclude).Equals(True) Then
                                            ActiveExtensionsCopy.Add(ExtensionRow.Item(StringConstants.WeekJobExtAddName))
                                        End If
                                    End If
                                Next
                                For Each oExclusion As DataRow In DataSet.EXCLUSIONS.Rows
                                    If oExclusion(StringConstants.WeekExclGlobal).Equals(True) Or oExclusion.Item(StringConstants.WeekExclJob).Equals(oScheduledJob.Item(StringConstants.WeekExclJobId)) Then
                                        ExclusionsCopy.Add(oExclusion.Item(StringConstants.WeekExclPath))
                                    End If
                                Next
                                ' This branch has no second JOBS_RUNNING lookup and relies on the
                                ' running check at the top of the loop to avoid launching twice.
                                If oScheduledJob.Item(StringConstants.WeekJobType).Equals(0) Then
                                    currentTime = currentTime.AddYears(-oScheduledJob.Item(StringConstants.WeekJobYears))
                                    currentTime = currentTime.AddMonths(-oScheduledJob.Item(StringConstants.WeekJobMonths))
                                    currentTime = currentTime.AddDays(-oScheduledJob.Item(StringConstants.WeekJobDays))
                                    Dim newScheduledJob As New ArchiveJob
                                    newScheduledJob.JobName = CStr(oScheduledJob.Item(StringConstants.WeekJobName))
                                    newScheduledJob.SourceDirs = oScheduledJob.Item(StringConstants.WeekJobSources).ToString.Split(";"c)
                                    newScheduledJob.TargetDirs = oScheduledJob.Item(StringConstants.WeekJobTargets).ToString.Split(";"c)
                                    newScheduledJob.BackupFolder = CStr(oScheduledJob.Item(StringConstants.WeekJobBackup))
                                    newScheduledJob.CutoffDate = currentTime
                                    newScheduledJob.UseWriteTime = CBool(oScheduledJob.Item(StringConstants.WeekJobWriteTime))
                                    newScheduledJob.DuplicateAction = CInt(oScheduledJob.Item(StringConstants.WeekJobDuplicates))
                                    newScheduledJob.IncludeSubfolders = CBool(oScheduledJob.Item(StringConstants.WeekJobSubfolders))
                                    newScheduledJob.ThrottleMs = CInt(oScheduledJob.Item(StringConstants.WeekJobThrottle))
                                    newScheduledJob.ArchiveSuffix = CStr(oScheduledJob.Item(StringConstants.WeekJobSuffix))
                                    newScheduledJob.AllowExtensionless = CBool(oScheduledJob.Item(StringConstants.WeekJobExtensionless))
                                    newScheduledJob.ExcludedFolders = ExclusionsCopy
                                    newScheduledJob.AllowedExtensions = ActiveExtensionsCopy
                                    newScheduledJob.DeleteSource = CBool(oScheduledJob.Item(StringConstants.WeekJobDeleteSource))
                                    newScheduledJob.Store = Me
                                    newScheduledJob.ResultCode = SettingsMagicNumber
                                    newScheduledJob.LimitMode = CStr(_targetName)
                                    newScheduledJob.LogPath = RootPath & StringConstants.WeekJobLogPrefix & oScheduledJob.Item(StringConstants.WeekJobLogName) & " " & processID & StringConstants.WeekJobLogExtension
                                    newScheduledJob.NotificationRecipients = CStr(oScheduledJob.Item(StringConstants.WeekJobRecipients))
                                    newScheduledJob.VerboseLog = Boolean.Parse(CStr(DataSet.SETTINGS.Rows.Find(StringConstants.WeekJobVerboseKey)(StringConstants.WeekJobVerboseColumn)))
                                    newScheduledJob.LoggingEnabled = autoStartEnabled
                                    newScheduledJob.IncludeAll = CBool(oScheduledJob.Item(StringConstants.WeekJobIncludeAll))

                                    ' Running row for a weekly ArchiveJob, saved before its thread
                                    ' starts.
                                    Dim newScheduledRunningJob As DataRow
                                    newScheduledRunningJob = DataSet.JOBS_RUNNING.NewRow
                                    newScheduledRunningJob(StringConstants.WeekRunJobId) = oScheduledJob.Item(StringConstants.WeekRunSourceId)
                                    newScheduledRunningJob(StringConstants.WeekRunCutoff) = currentTime
                                    newScheduledRunningJob(StringConstants.WeekRunActive) = True
                                    newScheduledRunningJob(StringConstants.WeekRunFlag) = False
                                    newScheduledRunningJob(StringConstants.WeekRunStep) = StringConstants.WeekRunStepValue
                                    newScheduledRunningJob(StringConstants.WeekRunStatus) = StringConstants.WeekRunStatusValue
                                    newScheduledRunningJob(StringConstants.WeekRunCount1) = 0
                                    newScheduledRunningJob(StringConstants.WeekRunCount2) = 0
                                    newScheduledRunningJob(StringConstants.WeekRunCount3) = 0
                                    newScheduledRunningJob(StringConstants.WeekRunCount4) = 0
                                    newScheduledRunningJob(StringConstants.WeekRunCount5) = 0
                                    newScheduledRunningJob(StringConstants.WeekRunStarted) = DateTime.Now
                                    DataSet.JOBS_RUNNING.Rows.Add(newScheduledRunningJob)
                                    newScheduledRunningJob.EndEdit()
                                    JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
                                    DataSet.JOBS_RUNNING.AcceptChanges()

                                    scheduledJobs.Add(newScheduledJob)
                                    Dim newJobThread As New Thread(AddressOf newScheduledJob.Run)
                                    newJobThread.Priority = ThreadPriority.BelowNormal
                                    newJobThread.Start()
                                ElseIf oScheduledJob.Item(StringConstants.WeekJob2Type).Equals(1) Then
                                    currentTime = currentTime.AddYears(-oScheduledJob.Item(StringConstants.WeekJob2Years))
                                    currentTime = currentTime.AddMonths(-oScheduledJob.Item(StringConstants.WeekJob2Months))
                                    currentTime = currentTime.AddDays(-oScheduledJob.Item(StringConstants.WeekJob2Days))
                                    Dim newSimpleJob As New ArchiveJob2
                                    newSimpleJob.JobName = CStr(oScheduledJob.Item(StringConstants.WeekJob2Name))
                                    newSimpleJob.JobKey = CStr(oScheduledJob.Item(StringConstants.WeekJob2Key))
                                    newSimpleJob.BackupSuffix = CStr(oScheduledJob.Item(StringConstants.WeekJob2Backup))
                                    newSimpleJob.CutoffTime = currentTime
                                    newSimpleJob.IsCancelled = CBool(oScheduledJob.Item(StringConstants.WeekJob2Cancelled))
                                    newSimpleJob.ActionType = CInt(oScheduledJob.Item(StringConstants.WeekJob2Action))
                                    newSimpleJob.SleepMilliseconds = CInt(oScheduledJob.Item(StringConstants.WeekJob2Sleep))
                                    newSimpleJob.ArchiveTag = CStr(oScheduledJob.Item(StringConstants.WeekJob2Tag))
                                    newSimpleJob.Database = Me
                                    newSimpleJob.LogFilePath = RootPath & StringConstants.WeekJob2LogPrefix & oScheduledJob.Item(StringConstants.WeekJob2LogName) & " " & processID & StringConstants.WeekJob2LogExtension
                                    newSimpleJob.EmailRecipients = CStr(oScheduledJob.Item(StringConstants.WeekJob2Recipients))
                                    newSimpleJob.VerboseLogging = Boolean.Parse(CStr(DataSet.SETTINGS.Rows.Find(StringConstants.WeekJob2VerboseKey)(StringConstants.WeekJob2VerboseColumn)))

                                    ' Running row for a weekly ArchiveJob2, saved before its
                                    ' thread starts.
                                    Dim newScheduledRunningJob As DataRow
                                    newScheduledRunningJob = DataSet.JOBS_RUNNING.NewRow
                                    newScheduledRunningJob(StringConstants.WeekRun2JobId) = oScheduledJob.Item(StringConstants.WeekRun2SourceId)
                                    newScheduledRunningJob(StringConstants.WeekRun2Cutoff) = currentTime
                                    newScheduledRunningJob(StringConstants.WeekRun2Active) = True
                                    newScheduledRunningJob(StringConstants.WeekRun2Flag) = False
                                    newScheduledRunningJob(StringConstants.WeekRun2Step) = StringConstants.WeekRun2StepValue
                                    newScheduledRunningJob(StringConstants.WeekRun2Status) = StringConstants.WeekRun2StatusValue
                                    newScheduledRunningJob(StringConstants.WeekRun2Count1) = 0
                                    newScheduledRunningJob(StringConstants.WeekRun2Count2) = 0
                                    newScheduledRunningJob(StringConstants.WeekRun2Count3) = 0
                                    newScheduledRunningJob(StringConstants.WeekRun2Count4) = 0
                                    newScheduledRunningJob(StringConstants.WeekRun2Count5) = 0
                                    newScheduledRunningJob(StringConstants.WeekRun2Started) = DateTime.Now
                                    DataSet.JOBS_RUNNING.Rows.Add(newScheduledRunningJob)
                                    newScheduledRunningJob.EndEdit()
                                    JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
                                    DataSet.JOBS_RUNNING.AcceptChanges()

                                    simpleJobs.Add(newSimpleJob)
                                    Dim newJobThread As New Thread(AddressOf newSimpleJob.Run)
                                    newJobThread.Priority = ThreadPriority.BelowNormal
                                    newJobThread.Start()
                                End If
                            End If
                        End If
                    ElseIf oScheduledJob.Item(StringConstants.MonthScheduleType) = 2 Then
                        dayOfWeek = Integer.Parse(CStr(oScheduledJob.Item(StringConstants.MonthWeekDay)))
                        Dim i As Integer = CInt(DateTime.Now.DayOfWeek)
                        If i.Equals(dayOfWeek) Then
                            weekOfMonth = 0
                            y = 0
                            startTime = DateTime.Now
                            ' The current month number; each counting loop stops as soon as
                            ' stepping by a day leaves this month.
                            Dim dayNOM As Integer = DateTime.Now.Month
                            ' Counting backward to the start of the month, today included, gives 1
                            ' only when today is the first such weekday. For example, on the third
                            ' Monday the loop passes today and the Mondays 7 and 14 days earlier,
                            ' giving 3, so nothing launches.
                            If oScheduledJob.Item(StringConstants.MonthCountBackward) = 0 Then
                                While startTime.Month = dayNOM
                                    If CInt(startTime.DayOfWeek) = dayOfWeek Then
                                        weekOfMonth += 1
                                    End If
                                    startTime = startTime.AddDays(-1)
                                End While
                            ElseIf oScheduledJob.Item(StringConstants.MonthCountForward) = 1 Then
                                While startTime.Month = dayNOM
                                    If CInt(startTime.DayOfWeek) = dayOfWeek Then
                                        weekOfMonth += 1
                                    End If
                                    startTime = startTime.AddDays(1)
                                End While
                            End If
                            ' Only the first or last occurrence reaches the usual time-of-day
                            ' window check.
                            If weekOfMonth = 1 Then
                                startTime = DateTime.Now
                                startTime = startTime.AddHours(-startTime.Hour)
                                startTime = startTime.AddMinutes(-startTime.Minute)
                                startTime = startTime.AddSeconds(-startTime.Second)
                                startTime = startTime.AddHours(Date.Parse(CStr(oScheduledJob.Item(StringConstants.MonthStartHour))).Hour)
                                startTime = startTime.AddMinutes(Date.Parse(CStr(oScheduledJob.Item(StringConstants.MonthStartMinute))).Minute)
                                startTime = startTime.AddSeconds(Date.Parse(CStr(oScheduledJob.Item(StringConstants.MonthStartSecond))).Second)
                                ' Same one-minute window before the start time as the other
                                ' schedule types.
                                If (startTime > Date.Now) And (startTime < Date.Now.AddMinutes(1)) Then
                                    Dim ActiveExtensionsCopy As New ArrayList
                                    Dim ExclusionsCopy As New ArrayList
                                    For Each ExtensionsRow As DataRow In DataSet.EXTENSIONS.Rows
                                        If ExtensionsRow(StringConstants.MonthExtEnabled).Equals(True) Then
                                            ActiveExtensionsCopy.Add(ExtensionsRow.Item(StringConstants.MonthExtName))
                                        End If
                                    Next
                                    For Each ExtensionRow As DataRow In DataSet.JOBEXTINST.Rows
                                        If ExtensionRow(StringConstants.MonthJobExtJob).ToString.Equals(oScheduledJob.Item(StringConstants.MonthJobId).ToString) Then
                                            ActiveExtensionsCopy.Remove(ExtensionRow.Item(StringConstants.MonthJobExtName))
                                            If ExtensionRow(StringConstants.MonthJobExtInclude).Equals(True) Then
                                                ActiveExtensionsCopy.Add(ExtensionRow.Item(StringConstants.MonthJobExtAddName))
                                            End If
                                        End If
                                    Next
                                    For Each oExclusion As DataRow In DataSet.EXCLUSIONS.Rows
                                        If oExclusion(StringConstants.MonthExclGlobal).Equals(True) Or oExclusion.Item(StringConstants.MonthExclJob).Equals(oScheduledJob.Item(StringConstants.MonthExclJobId)) Then
                                            ExclusionsCopy.Add(oExclusion.Item(StringConstants.MonthExclPath))
                                        End If
                                    Next
                                    ' Monthly ArchiveJob launch; like the weekly branch, it relies
                                    ' on the running check at the top of the loop.
                                    If oScheduledJob.Item(StringConstants.MonthJobType).Equals(0) Then
                                        currentTime = currentTime.AddYears(-oScheduledJob.Item(StringConstants.MonthJobYears))
                                        currentTime = currentTime.AddMonths(-oScheduledJob.Item(StringConstants.MonthJobMonths))
                                        currentTime = currentTime.AddDays(-oScheduledJob.Item(StringConstants.MonthJobDays))
                                        Dim newScheduledJob As New ArchiveJob
                                        newScheduledJob.JobName = CStr(oScheduledJob.Item(StringConstants.MonthJobName))
                                        newScheduledJob.SourceDirs = oScheduledJob.Item(StringConstants.MonthJobSources).ToString.Split(";"c)
                                        newScheduledJob.TargetDirs = oScheduledJob.Item(StringConstants.MonthJobTargets).ToString.Split(";"c)
                                        newScheduledJob.BackupFolder = CStr(oScheduledJob.Item(StringConstants.MonthJobBackup))
                                        newScheduledJob.CutoffDate = currentTime
                                        newScheduledJob.UseWriteTime = CBool(oScheduledJob.Item(StringConstants.MonthJobWriteTime))
                                        newScheduledJob.DuplicateAction = CInt(oScheduledJob.Item(StringConstants.MonthJobDuplicates))
                                        newScheduledJob.IncludeSubfolders = CBool(oScheduledJob.Item(StringConstants.MonthJobSubfolders))
                                        newScheduledJob.ThrottleMs = CInt(oScheduledJob.Item(StringConstants.MonthJobThrottle))
                                        newScheduledJob.ArchiveSuffix = CStr(oScheduledJob.Item(StringConstants.MonthJobSuffix))
                                        newScheduledJob.AllowExtensionless = CBool(oScheduledJob.Item(StringConstants.MonthJobExtensionless))
                                        newScheduledJob.ExcludedFolders = ExclusionsCopy
                                        newScheduledJob.AllowedExtensions = ActiveExtensionsCopy
                                        newScheduledJob.DeleteSource = CBool(oScheduledJob.Item(StringConstants.MonthJobDeleteSource))
                                        newScheduledJob.Store = Me
                                        newScheduledJob.ResultCode = SettingsMagicNumber
                                        newScheduledJob.LimitMode = CStr(_targetName)
                                        newScheduledJob.LogPath = RootPath & StringConstants.MonthJobLogPrefix & oScheduledJob.Item(StringConstants.MonthJobLogName) & " " & processID & StringConstants.MonthJobLogExtension
                                        newScheduledJob.NotificationRecipients = CStr(oScheduledJob.Item(StringConstants.MonthJobRecipients))
                                        newScheduledJob.VerboseLog = Boolean.Parse(CStr(DataSet.SETTINGS.Rows.Find(StringConstants.MonthJobVerboseKey)(StringConstants.MonthJobVerboseColumn)))
                                        newScheduledJob.LoggingEnabled = autoStartEnabled
                                        newScheduledJob.IncludeAll = CBool(oScheduledJob.Item(StringConstants.MonthJobIncludeAll))

                                        ' Running row for a monthly ArchiveJob, saved before its
                                        ' thread starts.
                                        Dim newScheduledRunningJob As DataRow
                                        newScheduledRunningJob = DataSet.JOBS_RUNNING.NewRow
                                        newScheduledRunningJob(StringConstants.MonthRunJobId) = oScheduledJob.Item(StringConstants.MonthRunSourceId)
                                        newScheduledRunningJob(StringConstants.MonthRunCutoff) = currentTime
                                        newScheduledRunningJob(StringConstants.MonthRunActive) = True
                                        newScheduledRunningJob(StringConstants.MonthRunFlag) = False
                                        newScheduledRunningJob(StringConstants.MonthRunStep) = StringConstants.MonthRunStepValue
                                        newScheduledRunningJob(StringConstants.MonthRunStatus) = StringConstants.MonthRunStatusValue
                                        newScheduledRunningJob(StringConstants.MonthRunCount1) = 0
                                        newScheduledRunningJob(StringConstants.MonthRunCount2) = 0
                                        newScheduledRunningJob(StringConstants.MonthRunCount3) = 0
                                        newScheduledRunningJob(StringConstants.MonthRunCount4) = 0
                                        newScheduledRunningJob(StringConstants.MonthRunCount5) = 0
                                        newScheduledRunningJob(StringConstants.MonthRunStarted) = DateTime.Now
                                        DataSet.JOBS_RUNNING.Rows.Add(newScheduledRunningJob)
                                        newScheduledRunningJob.EndEdit()
                                        JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
                                        DataSet.JOBS_RUNNING.AcceptChanges()

                                        scheduledJobs.Add(newScheduledJob)
                                        Dim newJobThread As New Thread(AddressOf newScheduledJob.Run)
                                        newJobThread.Priority = ThreadPriority.BelowNormal
                                        newJobThread.Start()
                                    ElseIf oScheduledJob.Item(StringConstants.MonthJob2Type).Equals(1) Then
                                        currentTime = currentTime.AddYears(-oScheduledJob.Item(StringConstants.MonthJob2Years))
                                        currentTime = currentTime.AddMonths(-oScheduledJob.Item(StringConstants.MonthJob2Months))
                                        currentTime = currentTime.AddDays(-oScheduledJob.Item(StringConstants.MonthJob2Days))
                                        Dim newSimpleJob As New ArchiveJob2
                                        newSimpleJob.JobName = CStr(oScheduledJob.Item(StringConstants.MonthJob2Name))
                                        newSimpleJob.JobKey = CStr(oScheduledJob.Item(StringConstants.MonthJob2Key))
                                        newSimpleJob.BackupSuffix = CStr(oScheduledJob.Item(StringConstants.MonthJob2Backup))
                                        newSimpleJob.CutoffTime = currentTime
                                        newSimpleJob.IsCancelled = CBool(oScheduledJob.Item(StringConstants.MonthJob2Cancelled))
                                        newSimpleJob.ActionType = CInt(oScheduledJob.Item(StringConstants.MonthJob2Action))
                                        newSimpleJob.SleepMilliseconds = CInt(oScheduledJob.Item(StringConstants.MonthJob2Sleep))
                                        newSimpleJob.ArchiveTag = CStr(oScheduledJob.Item(StringConstants.MonthJob2Tag))
                                        newSimpleJob.Database = Me
                                        newSimpleJob.LogFilePath = RootPath & StringConstants.MonthJob2LogPrefix & oScheduledJob.Item(StringConstants.MonthJob2LogName) & " " & processID & StringConstants.MonthJob2LogExtension
                                        newSimpleJob.EmailRecipients = CStr(oScheduledJob.Item(StringConstants.MonthJob2Recipients))
                                        newSimpleJob.VerboseLogging = Boolean.Parse(CStr(DataSet.SETTINGS.Rows.Find(StringConstants.MonthJob2VerboseKey)(StringConstants.MonthJob2VerboseColumn)))

                                        ' Running row for a monthly ArchiveJob2, saved before its
                                        ' thread starts.
                                        Dim newScheduledRunningJob As DataRow
                                        newScheduledRunningJob = DataSet.JOBS_RUNNING.NewRow
                                        newScheduledRunningJob(StringConstants.MonthRun2JobId) = oScheduledJob.Item(StringConstants.MonthRun2SourceId)
                                        newScheduledRunningJob(StringConstants.MonthRun2Cutoff) = currentTime
                                        newScheduledRunningJob(StringConstants.MonthRun2Active) = True
                                        newScheduledRunningJob(StringConstants.MonthRun2Flag) = False
                                        newScheduledRunningJob(StringConstants.MonthRun2Step) = StringConstants.MonthRun2StepValue
                                        newScheduledRunningJob(StringConstants.MonthRun2Status) = StringConstants.MonthRun2StatusValue
                                        newScheduledRunningJob(StringConstants.MonthRun2Count1) = 0
                                        newScheduledRunningJob(StringConstants.MonthRun2Count2) = 0
                                        newScheduledRunningJob(StringConstants.MonthRun2Count3) = 0
                                        newScheduledRunningJob(StringConstants.MonthRun2Count4) = 0
                                        newScheduledRunningJob(StringConstants.MonthRun2Count5) = 0
                                        newScheduledRunningJob(StringConstants.MonthRun2Started) = DateTime.Now
                                        DataSet.JOBS_RUNNING.Rows.Add(newScheduledRunningJob)
                                        newScheduledRunningJob.EndEdit()
                                        JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
                                        DataSet.JOBS_RUNNING.AcceptChanges()

                                        simpleJobs.Add(newSimpleJob)
                                        Dim newJobThread As New Thread(AddressOf newSimpleJob.Run)
                                        newJobThread.Priority = ThreadPriority.BelowNormal
                                        newJobThread.Start()

                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Next oScheduledJob
    End Sub

    ''' <summary>
    ''' Keeps JOBS_RUNNING and the in-memory job lists in step, in four passes. When no jobs are
    ''' held, rows started more than five minutes ago are deleted. Then each held job writes its
    ''' progress into its row found by JobName, the row is saved, and a control flag is read back
    ''' into the job. Last, rows whose heartbeat is over a minute old and whose keep flag is False
    ''' reset their scheduled job, lose their in-memory job and are deleted.
    ''' </summary>
    Private Sub updateSupervisors()
        Dim updateData As Boolean = False
        Dim oScheduledJob As DataRow
        Dim running As Boolean
        Dim pscheduledJobToRemove As ArchiveJob = Nothing
        Dim pischeduledJobToRemove As ArchiveJob2 = Nothing
        Dim scheduledJobS As DataRow
        Dim scheduledJob As ArchiveJob
        Dim pscheduledJob As ArchiveJob2
        Dim activeJob As ArchiveJob
        Dim ischeduledJob As ArchiveJob2
        ' Both lists are empty after a restart, so rows found now cannot belong to any thread of
        ' this process. Rows here come straight from Fill and are Unchanged, so Delete only marks
        ' them and the enumeration over Rows keeps working.
        If (Me.scheduledJobs.Count.Equals(0)) And (simpleJobs.Count.Equals(0)) Then
            For Each oScheduledJob In DataSet.JOBS_RUNNING.Rows
                ' Late-bound comparison of the start-time column with the local time five minutes
                ' ago.
                If oScheduledJob(StringConstants.RunningStarted) < My.Computer.Clock.LocalTime.AddMinutes(-5) Then
                    oScheduledJob.Delete()
                    oScheduledJob.EndEdit()
                    updateData = True
                End If
            Next
        End If
        ' Deletions are saved once, and AcceptChanges then commits every table in the DataSet.
        If updateData.Equals(True) Then
            JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
            DataSet.AcceptChanges()
        End If
        For Each scheduledJob In Me.scheduledJobs
            ' The JOBS_RUNNING primary key is looked up with the job's JobName. A missing row
            ' gives Nothing, and the next line throws NullReferenceException, which ends this
            ' tick.
            oScheduledJob = DataSet.JOBS_RUNNING.Rows.Find(scheduledJob.JobName)
            oScheduledJob.Item(StringConstants.StatusActive) = scheduledJob.IsActive
            oScheduledJob.Item(StringConstants.StatusStep) = scheduledJob.CurrentStep
            oScheduledJob.Item(StringConstants.StatusSource) = scheduledJob.SourcePath
            oScheduledJob.Item(StringConstants.StatusFilesScanned) = scheduledJob.FilesScanned
            oScheduledJob.Item(StringConstants.StatusFilesArchived) = scheduledJob.FilesArchived
            oScheduledJob.Item(StringConstants.StatusBytesScanned) = scheduledJob.BytesScanned
            oScheduledJob.Item(StringConstants.StatusBytesArchived) = scheduledJob.BytesArchived
            oScheduledJob.Item(StringConstants.StatusErrors) = scheduledJob.ErrorCount
            oScheduledJob.EndEdit()

            ' Saved after every job. DataSet.AcceptChanges also commits pending changes in the
            ' other tables.
            JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
            DataSet.AcceptChanges()
            ' The continue flag comes from the row as refilled on this tick, so a value changed in
            ' the database since the last tick reaches the running job here.
            scheduledJob.CanContinue = CBool(oScheduledJob(StringConstants.StatusContinue))
        Next
        For Each pscheduledJob In simpleJobs
            ' Same JobName lookup for ArchiveJob2, with its own set of progress columns.
            oScheduledJob = DataSet.JOBS_RUNNING.Rows.Find(pscheduledJob.JobName)
            oScheduledJob.Item(StringConstants.Status2Active) = pscheduledJob.IsActive
            oScheduledJob.Item(StringConstants.Status2Step) = pscheduledJob.CurrentStep
            oScheduledJob.Item(StringConstants.Status2Source) = pscheduledJob.CurrentSource
            oScheduledJob.Item(StringConstants.Status2FilesScanned) = pscheduledJob.FilesScanned
            oScheduledJob.Item(StringConstants.Status2FilesMatched) = pscheduledJob.FilesMatched
            oScheduledJob.Item(StringConstants.Status2TotalBytes) = pscheduledJob.TotalBytes
            oScheduledJob.Item(StringConstants.Status2BytesMatched) = pscheduledJob.BytesMatched
            oScheduledJob.Item(StringConstants.Status2Errors) = pscheduledJob.ErrorCount
            oScheduledJob.EndEdit()

            JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
            DataSet.AcceptChanges()
            ' The healthy flag is passed back to the job from the row, in the same way as
            ' CanContinue.
            pscheduledJob.IsHealthy = CBool(oScheduledJob(StringConstants.Status2Healthy))
        Next
        running = False
        ' Every row is checked again here, including rows for jobs held in memory. Date.Parse
        ' throws on an empty or DBNull heartbeat.
        For Each oScheduledJob In DataSet.JOBS_RUNNING.Rows
            If Date.Now > Date.Parse(CStr(oScheduledJob(StringConstants.RunningHeartbeat))).AddMinutes(1) Then
                ' A row whose keep flag is True is left alone even when its heartbeat is stale.
                If oScheduledJob(StringConstants.RunningKeepFlag).Equals(False) Then
                    ' The scheduled row must exist; Find returning Nothing makes the next line
                    ' throw. Job type 0 resets one column to 0, and any other type sets a
                    ' different column to 1.
                    scheduledJobS = DataSet.JOBS_SCHEDULED.Rows.Find(oScheduledJob(StringConstants.RunningScheduledId))
                    If Integer.Parse(CStr(oScheduledJob(StringConstants.RunningJobType))) = 0 Then
                        scheduledJobS(StringConstants.ScheduledResetColumn) = 0
                    Else
                        scheduledJobS(StringConstants.ScheduledRetryColumn) = 1
                    End If
                    running = False
                    ' Finds the held job with this row's name; if several match, the last one is
                    ' removed, and only once.
                    For Each activeJob In Me.scheduledJobs
                        If activeJob.JobName = oScheduledJob.Item(StringConstants.RunningJobName) Then
                            pscheduledJobToRemove = activeJob
                            running = True
                        End If
                    Next
                    If running Then
                        Me.scheduledJobs.Remove(pscheduledJobToRemove)
                    End If
                    running = False
                    ' Same search in simpleJobs, using this list's job-name column constant.
                    For Each ischeduledJob In simpleJobs
                        If ischeduledJob.JobName = oScheduledJob.Item(StringConstants.RunningJob2Name) Then
                            pischeduledJobToRemove = ischeduledJob
                            running = True
                        End If
                    Next
                    If running Then
                        simpleJobs.Remove(pischeduledJobToRemove)
                    End If
                    ' Rows are Unchanged at this point, because every insert and the earlier saves
                    ' were followed by AcceptChanges. Delete therefore only marks the row, and the
                    ' loop can go on.
                    oScheduledJob.Delete()
                    oScheduledJob.EndEdit()
                End If
            End If
        Next
        ' Saves the stale-row deletions. No AcceptChanges follows, but the next tick refills the
        ' table with ClearBeforeFill.
        JobsRunningAdapter.Update(DataSet.JOBS_RUNNING)
    End Sub

    ''' <summary>
    ''' Deletes log files older than the retention period in SETTINGS. Files that cannot be deleted
    ''' are skipped without any message.
    ''' </summary>
    Private Sub cleanLogs()
        ' Checks for the log folder and creates it when missing, the same way OnStart does.
        If My.Computer.FileSystem.DirectoryExists(RootPath & StringConstants.LogFolderExists) = False Then
            My.Computer.FileSystem.CreateDirectory(RootPath & StringConstants.LogFolderNew)
        End If
        Dim logfile As IO.FileInfo
        ' GetFiles lists only the top folder, not subfolders.
        Dim logFiles As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(RootPath & StringConstants.LogFolderFiles)
        ' Retention in days; 30 deletes files created more than 30 days ago, and 0 deletes every
        ' file created before now. A missing SETTINGS row throws here.
        Dim keepDays As Integer = CInt(DataSet.SETTINGS.Rows.Find(StringConstants.LogRetentionKey)(StringConstants.LogRetentionColumn))
        For Each file As String In logFiles
            logfile = New IO.FileInfo(file)
            ' Uses creation time, so a file copied into the folder counts from when it was copied.
            If logfile.CreationTime < DateTime.Now.AddDays(-keepDays) Then
                Try
                    My.Computer.FileSystem.DeleteFile(file)
                Catch ex As Exception
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Timer handler. The first tick does one-time setup: it waits for the server, resets the
    ''' running table and checks the license. Every later tick refills all tables and runs the
    ''' schedule check, the job sync and the job tasks. inProcedure makes ticks that arrive during
    ''' this work return at once.
    ''' </summary>
    Private Sub OnTimedEvent(ByVal source As Object, ByVal e As ElapsedEventArgs) Handles PollTimer.Elapsed
        Dim ConnectedToServer As Boolean
        Dim DBResult As Exception = Nothing
        If inProcedure.Equals(False) Then
            inProcedure = True
            ' Setup branch, taken only until isSetupDone is set.
            If isSetupDone.Equals(False) Then
                Dim state As Integer
                Dim connection As New SqlConnection(DataBaseFile)
                ConnectedToServer = False
                ' Up to 30 connection attempts, each preceded by a 10-second sleep, so this tick
                ' can block for about five minutes; ticks that arrive meanwhile do nothing because
                ' inProcedure is set.
                Dim iterations As Integer = 30
                While (ConnectedToServer.Equals(False)) And (iterations > 0)
                    Thread.Sleep(10000)
                    Try
                        connection.Open()
                        connection.Close()
                        ConnectedToServer = True
                    Catch ex As Exception
                        ConnectedToServer = False
                        DBResult = ex
                    End Try
                    iterations -= 1
                End While
                ' Event 1003 is written only when all 30 attempts failed, with the last error's
                ' message; setup then goes on anyway.
                If (iterations = 0) And ConnectedToServer.Equals(False) Then
                    System.Diagnostics.EventLog.WriteEntry(StringConstants.ConnectEventSource, StringConstants.ConnectErrorMessage & DBResult.Message, EventLogEntryType.Error, 1003)
                End If
                ' Fills the running-jobs table, clears it in memory and calls Update. If this
                ' fails, event 1000 is written and the service stops.
                Try
                    Me.JobsRunningAdapter.Fill(Me.DataSet.JOBS_RUNNING)
                    Me.DataSet.JOBS_RUNNING.Rows.Clear()
                    Me.JobsRunningAdapter.Update(Me.DataSet.JOBS_RUNNING)
                Catch ex2 As Exception
                    System.Diagnostics.EventLog.WriteEntry(StringConstants.ResetEventSource, StringConstants.ResetErrorMessage & ex2.Message, EventLogEntryType.Error, 1000)
                    Me.Stop()
                End Try
                ' 0 means the license was rejected and 1 means it expired; both write a warning
                ' (1000 and 1001) and stop the service. 2 writes information event 1002 and lets
                ' polling begin. An exception from doTheMagic leaves this branch before
                ' isSetupDone is set.
                state = doTheMagic()
                Select Case state
                    Case 0
                        System.Diagnostics.EventLog.WriteEntry(StringConstants.LicenseEventSource, StringConstants.LicenseInvalidMessage, EventLogEntryType.Warning, 1000)
                        Me.Stop()
                        Exit Select
                    Case 1
                        System.Diagnostics.EventLog.WriteEntry(StringConstants.ExpiredEventSource, StringConstants.LicenseExpiredMessage, EventLogEntryType.Warning, 1001)
                        Me.Stop()
                        Exit Select
                    Case 2
                        System.Diagnostics.EventLog.WriteEntry(StringConstants.ValidEventSource, StringConstants.LicenseValidMessage, EventLogEntryType.Information, 1002)
                End Select
                ' Setup is marked done even after Stop has been requested, so a tick that still
                ' arrives goes straight to polling.
                isSetupDone = True
                inProcedure = False
            Else
                ' Every table is refilled and replaced (ClearBeforeFill), so each tick works on
                ' the current database state. The order matters: the schedule check inserts
                ' running rows that updateSupervisors then looks up in the same tick.
                Try
                    Me.ExclusionsAdapter.Fill(Me.DataSet.EXCLUSIONS)
                    Me.ExtensionsAdapter.Fill(Me.DataSet.EXTENSIONS)
                    Me.JobExtInstAdapter.Fill(Me.DataSet.JOBEXTINST)
                    Me.JobsRunningAdapter.Fill(Me.DataSet.JOBS_RUNNING)
                    Me.JobsScheduledAdapter.Fill(Me.DataSet.JOBS_SCHEDULED)
                    Me.SettingsAdapter.Fill(Me.DataSet.SETTINGS)
                    Me.PostJobTasksAdapter.Fill(Me.DataSet.TASKS_POSTJOB)
                    Me.PreJobTasksAdapter.Fill(Me.DataSet.TASKS_PREJOB)
                    CheckIf_ScheduledJobIsTime()
                    updateSupervisors()
                    ProcessJobTasks()
                    inProcedure = False
                Catch ex3 As Exception
                    ' Uses the service's own event log source. Any exception ends the rest of this
                    ' tick, and the next tick refills everything and tries again.
                    EventLog.WriteEntry(ex3.Message)
                End Try
            End If

            ' Cleared after both branches so that the next tick can run again.
            inProcedure = False
        End If
    End Sub
End Class
