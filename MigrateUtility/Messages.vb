''' <summary>
''' Texts, registry names, column names and path separators used by ScheduledJobsForm and
''' FileMoveJob.
''' </summary>
Friend Module Messages
    Public Const DefaultStatus As String = "Idle"
    Public Const DefaultCurrentPath As String = "None"
    Public Const StatusRunning As String = "Running"
    Public Const StatusDone As String = "Finished"
    Public Const CurrentPathDone As String = "None"

    Public Const InstallRegistryKey As String = "HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3"
    Public Const InstallRegistryValue As String = "INSTLOC"
    Public Const InstallPathDefault As String = "C:\Program Files\LansaVik\Archive Manager v3"
    Public Const LogFileName As String = "\Migratelog.html"
    Public Const LogJobHeader As String = "Starting Migration Process:"
    Public Const LogStartPrefix As String = "Start Time:"
    Public Const LogStartSuffix As String = "<br>"
    Public Const LogLineSuffix As String = "<br>"
    Public Const LogEndPrefix As String = "Job Complete:"
    Public Const LogEndSuffix As String = "<br>"

    ' JOBS_SCHEDULED columns.
    Public Const JobNameColumn As String = "Job_Name"
    Public Const TargetPathsColumn As String = "Job_Sources"
    Public Const SourcePathsColumn As String = "Job_Destinations"
    Public Const ReplaceTextColumn As String = "Job_ArchiveLocation"
    Public Const ActionColumn As String = "Control_MigrateType"
    Public Const BackupFolderColumn As String = "Control_Archivetext"
    Public Const JobTypeColumn As String = "Control_Job_Type"

    ' Registry value holding the connection string; DefaultConnectionString is used when the value is missing.
    Public Const ConnectionStringValue As String = "ConnectionString"
    Public ReadOnly Property DefaultConnectionString As String
        Get
            Return My.Settings.AMDBv3ConnectionString
        End Get
    End Property
    Public Const UncPrefix As String = "\\"
    Public Const AppTitle As String = "Migrate Utility"

    Public Const TooManyErrorsMessage As String = "The migration stopped: too many errors. See the log file."
    Public Const TooManyErrorsTitle As String = "Migration stopped"
    Public Const SomeFailedMessage As String = "Some files could not be migrated. See the log file."
    Public Const SomeFailedTitle As String = "Migration incomplete"
    Public Const AllFailedMessage As String = "The migration failed. See the log file."
    Public Const AllFailedTitle As String = "Migration failed"
    Public Const SuccessMessage As String = "The migration completed successfully."
    Public Const SuccessTitle As String = "Migration complete"
    Public Const SuccessWithErrorsMessage As String = "The migration completed with some errors. See the log file."
    Public Const SuccessWithErrorsTitle As String = "Migration complete"

    Public Const SeparatorWithExtension As String = "\"
    Public Const SeparatorWithExtensionNext As String = "\"
    Public Const SeparatorNoExtension As String = "\"
    Public Const SeparatorNoExtensionNext As String = "\"
    Public Const TargetSubfolderSeparator As String = "\"
    Public Const SourceSubfolderSeparator As String = "\"
    Public Const DeleteFolderSegment As String = "\"
    Public Const KeepFolderSegment As String = "\"
    Public Const DoNotCutFolderSegment As String = "\"
    Public Const ManualCutFolderSegment As String = "\"
    Public Const SymlinkFolderSegment As String = "\"
    Public Const DoNotCutShortcutPrefix As String = "\"
    Public Const DoNotCutShortcutSuffix As String = ".lnk"
    Public Const ManualCutShortcutPrefix As String = "\"
    Public Const ManualCutShortcutSuffix As String = ".lnk"
    Public Const SymlinkPrefix As String = "\"

    Public Const MoveToDeleteFailed As String = "Error - "
    Public Const MoveToKeepFailed As String = "Error - "
    Public Const MoveToDoNotCutFailed As String = "Error - "
    Public Const MoveToManualCutFailed As String = "Error - "
    Public Const MoveForSymlinkFailed As String = "Error - "
    Public Const DoNotCutShortcutFailed As String = "Error creating shortcut - "
    Public Const ManualCutShortcutFailed As String = "Error creating shortcut - "
    Public Const DeleteSymlinkFailed As String = "Error - "

    ' Members of the Windows Script Host shell object, called late-bound.
    Public Const CreateShortcutMethod As String = "CreateShortcut"
    Public Const TargetPathProperty As String = "TargetPath"
    Public Const WindowStyleProperty As String = "WindowStyle"
    Public Const WindowStyleValue As Integer = 1
    Public Const SaveMethod As String = "Save"
End Module
