''' <summary>
''' Texts, registry names and path separators used by DirectorySynchronizer.
''' </summary>
Friend Module Messages
    Public Const InitialStatus As String = "Idle"
    Public Const InitialCurrentFolder As String = "None"
    Public Const RunningStatus As String = "Running"
    Public Const FinishedStatus As String = "Finished"
    Public Const FinishedCurrentFolder As String = "None"
    Public Const SkippedFolder As String = "Skipped"

    Public Const RootRegistryKey As String = "HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3"
    Public Const RootRegistryValue As String = "INSTLOC"
    Public Const DefaultRootPath As String = "C:\Program Files\LansaVik\Archive Manager v3"
    Public Const LogFileRelativePath As String = "\Returnlog.txt"

    Public Const LogHeaderPrefix As String = "Starting Return Process:"
    Public Const LogStartPrefix As String = "Start Time:"
    Public Const LogStartSuffix As String = ""
    Public Const LogLineSuffix As String = ""
    Public Const LogEndPrefix As String = "Job Complete:"
    Public Const LogEndSuffix As String = ""

    Public Const UniqueNameSeparator As String = "\"
    Public Const UniqueNameRetrySeparator As String = "\"
    Public Const UniqueNameNoExtensionSeparator As String = "\"
    Public Const UniqueNameNoExtensionRetrySeparator As String = "\"
    Public Const SourcePathSeparator As String = "\"
    Public Const RootPathSeparator As String = "\"
    Public Const SubfolderSeparator As String = "\"

    Public Const Mode0PathSeparator As String = "\"
    Public Const Mode1PathSeparator As String = "\"
    Public Const Mode2PathSeparator As String = "\"
    Public Const Mode3PathSeparator As String = "\"
    Public Const Mode4PathSeparator As String = "\"
    Public Const Mode2MarkerSeparator As String = "\"
    Public Const Mode2MarkerExtension As String = ".lnk"
    Public Const Mode3MarkerSeparator As String = "\"
    Public Const Mode3MarkerExtension As String = ".lnk"

    Public Const Mode0DeleteError As String = "Error deleting returned duplicate - "
    Public Const Mode0MoveConflictError As String = "Error returning renamed file - "
    Public Const Mode0MoveError As String = "Error returning file - "
    Public Const Mode1DeleteError As String = Mode0DeleteError
    Public Const Mode1MoveConflictError As String = Mode0MoveConflictError
    Public Const Mode1MoveError As String = Mode0MoveError
    Public Const Mode2DeleteError As String = Mode0DeleteError
    Public Const Mode2MoveConflictError As String = Mode0MoveConflictError
    Public Const Mode2MoveError As String = Mode0MoveError
    Public Const Mode2MarkerDeleteError As String = "Error deleting folder shortcut - "
    Public Const Mode3DeleteError As String = Mode0DeleteError
    Public Const Mode3MoveConflictError As String = Mode0MoveConflictError
    Public Const Mode3MoveError As String = Mode0MoveError
    Public Const Mode3MarkerDeleteError As String = "Error deleting shortcut - "
    Public Const Mode4LinkDeleteError As String = "Error deleting symbolic link - "
    Public Const Mode4DeleteError As String = Mode0DeleteError
    Public Const Mode4MoveConflictError As String = Mode0MoveConflictError
    Public Const Mode4MoveError As String = Mode0MoveError
End Module

''' <summary>
''' Type of DirectorySynchronizer.Options. Nothing reads a member of it.
''' </summary>
Public Class SyncOptions
End Class
