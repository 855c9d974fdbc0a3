#Region "IMPORTS"
Imports System
Imports System.IO
Imports System.Data
Imports System.Collections.ObjectModel
Imports System.Net.Mail
#End Region

Public Class ArchiveJob2

    Public JobName As String = ""                                      'Job name
    Public JobKey As String = ""                                       'Unique identifier of the row in the JOBS_SCHEDULED table
    Public SourceDirs As Array                                         'Source folder paths as specified in JOBS_SCHEDULED database table
    Public TargetDirs As Array                                         'Destination folder paths as specified in JOBS_SCHEDULED database table
    Public BackupSuffix As String = ""                                 'Base path files are copied to - when empty, files are deleted without a copy
    ''' <summary>
    ''' This is evaluated when the object is created. Unless the caller sets it, every file last
    ''' accessed before the job object was built qualifies.
    ''' </summary>
    Public CutoffTime As DateTime = System.DateTime.Now                'Files last accessed before this date time are archived
    Public IsCancelled As Boolean = False                              'Indicates if the job has been cancelled
    Public ActionType As Integer = 0                                   'Archive method as specified in JOBS_SCHEDULED database table
    Public SleepMilliseconds As Integer = 100                          'Delay between files (milliseconds)
    Public ArchiveTag As String = StringConstants.DefaultArchiveTag    'Tag as specified in JOBS_SCHEDULED database table
    Public ErrorCount As Integer = 0                                   'Total number of errors encountered
    Public FilesScanned As Long = 0                                    'Total number of files processed
    Public FilesMatched As Long = 0                                    'Total number of files archived
    Public BytesMatched As Long = 0                                    'Total size of all files archived
    Public TotalBytes As Long = 0                                      'Total size of all files processed
    Public IsHealthy As Boolean = True                                 'Indicates whether archiving should continue
    Public IsActive As Boolean = True                                  'Indicates if the job is still running
    Public IsVerbose As Boolean = False
    Public CurrentStep As String = StringConstants.DefaultStep         'Current stage of the job
    Public CurrentSource As String = StringConstants.DefaultSource     'Folder currently being processed
    Public Database As ArchiveManagerService                           'Configuration database
    Public LogFilePath As String = ""                                  'Indicates where log is stored
    Public VerboseLogging As Boolean = False                           'Indicates whether each archived file is written to the log file
    Public EmailRecipients As String = ""                              'Recipients of the e-mail alert (address/option, separated by ;)
    Public CurrentIndex As Integer = 0                                 'Index of the source folder being processed
    Public LogWriter As IO.StreamWriter                                'Log file writer
    Public IsInitialized As Boolean = True

    ''' <summary>
    ''' This is the core procedure that runs a scheduled job. The JOBS_SCHEDULED table row is found by the JobKey field
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Run()

        'Outline:
        'A.     Initialise log
        'B.     Run Pre-Run DTS Packages
        'C.     Loop through and archive files
        'D.     Write summary and send notification
        'E.     Run Post-Run DTS Packages

        Me.CurrentStep = StringConstants.StepInitialiseLog
        InitialiseLog()

        Me.CurrentStep = StringConstants.StepPreRunTasks
        ' A failed pre-run task sets IsHealthy False. That stops all file archiving, but the
        ' summary, notification and post-run tasks still run.
        RunPreRunDTSPackages()                              'Run pre-run DTS package(s) 

        'Step 1 Initialisation: Get relevant settings from configuration database
        Me.CurrentStep = StringConstants.StepArchiveFiles
        ' Find searches on the primary key and returns Nothing when no row has this JobKey, so the
        ' next line then throws and the job stops.
        Dim drJob As DataRow = Me.Database.DataSet.JOBS_SCHEDULED.Rows.Find(Me.JobKey)
        ' An empty column gives a single empty entry, which the DirectoryExists check below
        ' rejects.
        Me.SourceDirs = drJob.Item(StringConstants.SourceLocationsColumn).ToString.Split(";"c)  'Get source folder(s)
        Me.TargetDirs = drJob.Item(StringConstants.DestinationLocationsColumn).ToString.Split(";"c) 'Get destination folder(s)
        Me.ActionType = drJob.Item(StringConstants.ArchiveMethodColumn)                        'Archive method
        Me.ArchiveTag = drJob.Item(StringConstants.ArchiveTagColumn)                           'Tag

        'Step 2 Archive files
        While Me.CurrentIndex < Me.SourceDirs.Length
            If My.Computer.FileSystem.DirectoryExists(Me.SourceDirs(Me.CurrentIndex)) And My.Computer.FileSystem.DirectoryExists(Me.TargetDirs(Me.CurrentIndex)) Then   'Both the source and destination folders should exist
                ' The pair is taken by index: the target folder is the one scanned and emptied,
                ' the source folder only holds link files. The backup base is BackupSuffix, the
                ' separator, then the target folder's name. TargetDirs must have at least as many
                ' entries as SourceDirs.
                ArchiveFile(Me.SourceDirs(Me.CurrentIndex), Me.TargetDirs(Me.CurrentIndex), Me.BackupSuffix & StringConstants.FolderNameSeparator & My.Computer.FileSystem.GetName(Me.TargetDirs(Me.CurrentIndex))) 'Start to archive files
            End If
            Me.CurrentIndex += 1
        End While

        'Step 3 Finalise job
        Me.CurrentStep = StringConstants.StepWriteSummary
        ' WriteErrData flushes the log writer; it is closed after the post-run tasks.
        WriteErrData()
        Me.CurrentStep = StringConstants.StepSendNotification
        SendNotification()

        'Step 4 Post-job DTS
        Me.CurrentStep = StringConstants.StepPostRunTasks
        RunPostRunDTSPackages()
        LogWriter.Close()
        ' IsActive becomes False only when every earlier step finished without an unhandled
        ' exception.
        Me.IsActive = False
        Me.CurrentStep = StringConstants.StepFinished

    End Sub

    ''' <summary>
    ''' This procedure runs all specified pre-run DTS packages for this specific job. Pre-run DTS packages are programs to run before the actual start of an archive job
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RunPreRunDTSPackages()

        'Task: Run all relevant pre-run DTS packages

        For Each prejob As DataRow In Me.Database.DataSet.TASKS_PREJOB.Rows
            ' Tasks are matched on JobName, not JobKey. Every row in the category runs, one at a
            ' time, in table order.
            If prejob.Item(StringConstants.PreJobCategoryColumn).Equals(Me.JobName) Then
                Try
                    Dim p As Process = New Process()                    'New process for running DTS package
                    p.StartInfo.FileName = prejob.Item(StringConstants.PreJobTaskPathColumn)     'Set filename to call process for
                    p.StartInfo.WindowStyle = ProcessWindowStyle.Hidden 'Hides DTS run window
                    p.Start()                                           'Start DTS package
                    ' There is no timeout, so a task that never exits blocks the whole job here.
                    p.WaitForExit()                                     'Wait until process has successfully finished before continuing
                    p.Close()                                           'Close file
                Catch error_archived As Exception                       'Invalid DTS package path
                    WriteToLog(StringConstants.ErrPreRunTask & error_archived.Message)
                    Me.ErrorCount += 1
                    Me.IsHealthy = False
                End Try
            End If
        Next

    End Sub

    ''' <summary>
    ''' This procedure runs all specified post-run DTS packages for this specific job. Post-run DTS packages are programs to run after an archive job
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RunPostRunDTSPackages()

        'Task: Runs all relevant post-run DTS packages

        For Each postjob As DataRow In Me.Database.DataSet.TASKS_POSTJOB.Rows
            If postjob.Item(StringConstants.PostJobCategoryColumn).Equals(Me.JobName) Then
                Try
                    Dim p As Process = New Process()
                    p.StartInfo.FileName = postjob.Item(StringConstants.PostJobTaskPathColumn)
                    p.StartInfo.WindowStyle = ProcessWindowStyle.Hidden 'Hides DTS run window
                    p.Start()
                    p.WaitForExit()
                    p.Close()
                Catch error_archived As Exception
                    WriteToLog(StringConstants.ErrPostRunTask & error_archived.Message)
                    Me.ErrorCount += 1
                    Me.IsHealthy = False
                End Try
            End If
        Next

    End Sub

    ''' <summary>
    ''' This procedure sends e-mail alerts
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SendNotification()

        'Outline:
        'A.     Get SMTP settings within Settings table
        'B.     Send e-mail alert

        'Task A: Get SMTP settings within Settings table
        'Variables required:
        Dim HostAddress As String = Me.Database.DataSet.SETTINGS.Rows.Find(StringConstants.EmailHostAddress).Item(StringConstants.EmailHostAddressValue)
        ' Integer.Parse and Find are outside the Try. A missing or non-numeric setting throws out
        ' of this method, the post-run tasks are skipped and IsActive stays True.
        Dim PortNumber As Integer = Integer.Parse(Me.Database.DataSet.SETTINGS.Rows.Find(StringConstants.EmailPortNumber).Item(StringConstants.EmailPortNumberValue))
        Dim SenderAddress As String = Me.Database.DataSet.SETTINGS.Rows.Find(StringConstants.EmailSenderAddress).Item(StringConstants.EmailSenderAddressValue)
        Dim AuthenticationType As Integer = Integer.Parse(Me.Database.DataSet.SETTINGS.Rows.Find(StringConstants.EmailAuthenticationType).Item(StringConstants.EmailAuthenticationTypeValue))
        Dim AuthenticationUsername As String = Me.Database.DataSet.SETTINGS.Rows.Find(StringConstants.EmailAuthenticationUsername).Item(StringConstants.EmailAuthenticationUsernameValue)
        Dim AuthenticationPassword As String = Me.Database.DataSet.SETTINGS.Rows.Find(StringConstants.EmailAuthenticationPassword).Item(StringConstants.EmailAuthenticationPasswordValue)
        'Default subject line
        Dim Subject As String = StringConstants.Successful
        'Indicates if a recipient has been specified (must be at least one at this stage)
        Dim RecipientCount As Integer = 0

        'Task B: Send e-mail alert
        'Check that at least on recipient is listed, otherwise the smtp.send procedure will error
        If Not Me.EmailRecipients.Equals("") Then
            Try
                'Create new mail object and insert smtp settings
                Dim objMessage As New MailMessage
                ' An invalid sender address throws here. The catch only logs it and no mail is
                ' sent.
                objMessage.From = New MailAddress(SenderAddress)
                'Looop through each specified recipient listed in JOBS_SCHEDULED table and add their e-mail address(es) to the message object
                Dim RecipientAddresses As Array = Me.EmailRecipients.Split(";"c)
                RecipientCount = 0
                If RecipientAddresses.Length > 0 Then
                    While RecipientCount < RecipientAddresses.Length
                        Dim AlertList As Array = RecipientAddresses(RecipientCount).ToString.Split("/"c)
                        'Don't add to the recipients list is the person has only requested notification of unsuccessful runs and the current run has been successful
                        If Not (Me.ErrorCount = 0 And AlertList(1) = StringConstants.AlertOnFailureOnly) Then
                            objMessage.To.Add(New MailAddress(AlertList(0)))
                        End If
                        RecipientCount += 1
                    End While
                End If
                'Only send alert if at least one recipient has been added to the e-mail object
                If objMessage.To.Count > 0 Then
                    If Me.ErrorCount > 0 Then
                        Subject = StringConstants.Unsuccessful
                    End If
                    objMessage.Subject = StringConstants.NotificationSubject & Subject & StringConstants.MsgFrom & Me.JobName
                    'A summary of the job is included in the body of the e-mail alert
                    objMessage.Body = StringConstants.NotificationBody1 & Subject & StringConstants.NotificationBody2 & Me.ErrorCount & _
                         StringConstants.NotificationBody3 & Me.FilesMatched & StringConstants.NotificationBody4 & Me.BytesMatched
                    Dim smtp As New SmtpClient(HostAddress, PortNumber)
                    ' Only the value 1 adds credentials; any other value sends without
                    ' authentication.
                    If AuthenticationType = 1 Then
                        smtp.Credentials = (New System.Net.NetworkCredential(AuthenticationUsername, AuthenticationPassword))
                    End If
                    smtp.Send(objMessage)
                End If
            Catch ex As Exception
                WriteToLog(StringConstants.ErrSendNotification & ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Creates the log file which will be used to log all files that have been processed as well as any errors encountered
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitialiseLog()

        'Task: Initialise log file
        LogWriter = New IO.StreamWriter(Me.LogFilePath, False)
        LogWriter.WriteLine(StringConstants.JobLog & Me.JobName & StringConstants.JobLog1)
        LogWriter.WriteLine(StringConstants.LogStartDateTime & System.DateTime.Now.ToString & StringConstants.LogStartDateTimeEnd)
        LogWriter.WriteLine(StringConstants.LogVerbose & Me.VerboseLogging.ToString & StringConstants.LogVerboseEnd)
        LogWriter.Close()
        ' The writer stays open until the post-run tasks have run.
        LogWriter = New IO.StreamWriter(Me.LogFilePath, True) 'This streamwriter object is kept open as the log file gets populated

    End Sub

    ''' <summary>
    ''' Generates an entry in the log file
    ''' </summary>
    ''' <param name="LogMessage">Data to write to log file</param>
    ''' <remarks></remarks>
    Private Sub WriteToLog(ByVal LogMessage As String)

        'Task: Add data to log file
        LogWriter.WriteLine(LogMessage & StringConstants.LogLineEnd)

    End Sub

    ''' <summary>
    ''' When the job is about to stop running, it adds summary statistics to the log file
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteErrData()

        'Task: Add remaining portion of data to log file following successful/unsuccessful completion of job
        LogWriter.WriteLine(StringConstants.LogEndDateTime & System.DateTime.Now.ToString & StringConstants.LogEndDateTimeEnd)
        LogWriter.WriteLine(StringConstants.StaNumFiles & Me.FilesScanned & StringConstants.StaNumFilesEnd)
        LogWriter.WriteLine(StringConstants.StaSizeOfFiles & Me.TotalBytes & StringConstants.StaSizeOfFilesEnd)
        LogWriter.WriteLine(StringConstants.StaNumFilesSucc & Me.FilesMatched & StringConstants.StaNumFilesSuccEnd)
        LogWriter.WriteLine(StringConstants.StaSizeOfFilesSucc & Me.BytesMatched & StringConstants.StaSizeOfFilesSuccEnd)
        LogWriter.WriteLine(StringConstants.StaErrors & Me.ErrorCount & StringConstants.StaErrorsEnd)
        LogWriter.Flush()

    End Sub

    ''' <summary>
    ''' Returns a file path that does not exist yet by adding a number in brackets to the file name
    ''' </summary>
    ''' <param name="FilePath">Full path name of the file</param>
    ''' <remarks></remarks>
    Private Function GetUniqueFileName(ByVal FilePath As String) As Object

        Dim Counter As Integer
        Dim Extension As String
        Dim FileName As String
        Dim UniqueFileName As String = ""
        Dim ParentPath As String
        Dim DotIndex As Integer = 0

        Extension = ""
        ParentPath = My.Computer.FileSystem.GetParentPath(FilePath)
        Counter = 1
        FileName = ""
        ' A path that does not exist yet is returned unchanged. Otherwise, for example, report.txt
        ' becomes report(1).txt, then report(2).txt while that exists too.
        If My.Computer.FileSystem.FileExists(FilePath) Then
            FileName = My.Computer.FileSystem.GetName(FilePath)
            DotIndex = FileName.LastIndexOf(".")
            ' A dot at index 0, as in .profile, is not treated as an extension, so the counter
            ' goes at the end: .profile(1).
            If Not DotIndex.Equals(-1) And Not DotIndex.Equals(0) Then
                Extension = FileName.Remove(0, DotIndex)
                FileName = FileName.Remove(DotIndex, FileName.Length - DotIndex)
                UniqueFileName = ParentPath & StringConstants.UniqueNameSeparator1 & FileName & "(" & Counter & ")" & Extension
                While My.Computer.FileSystem.FileExists(UniqueFileName)
                    Counter += 1
                    UniqueFileName = ParentPath & StringConstants.UniqueNameSeparator2 & FileName & "(" & Counter & ")" & Extension
                End While
            Else
                UniqueFileName = ParentPath & StringConstants.UniqueNameSeparator3 & FileName & "(" & Counter & ")"
                While My.Computer.FileSystem.FileExists(UniqueFileName)
                    Counter += 1
                    UniqueFileName = ParentPath & StringConstants.UniqueNameSeparator4 & FileName & "(" & Counter & ")"
                End While
            End If
        Else
            UniqueFileName = FilePath
        End If
        Return UniqueFileName

    End Function

#Region "FILE SYSTEM MANAGEMENT"

    Private Sub CopyFileAttributes(ByVal SourceFile As FileInfo, ByVal DestinationFile As FileInfo)

        'Copy File Attributes from a source file to a destination file

        'Step 1: Turn off file attributes for Archive, Compressed, Encrypted, Hidden, NotIndexed, ReadOnly
        File.SetAttributes(DestinationFile.FullName, FileAttributes.Normal)

        If ((File.GetAttributes(SourceFile.FullName) And FileAttributes.Archive) = FileAttributes.Archive) Then
            File.SetAttributes(DestinationFile.FullName, (File.GetAttributes(DestinationFile.FullName) And Not FileAttributes.Normal) Or FileAttributes.Archive)
        End If

        If ((File.GetAttributes(SourceFile.FullName) And FileAttributes.Compressed) = FileAttributes.Compressed) Then
            File.SetAttributes(DestinationFile.FullName, (File.GetAttributes(DestinationFile.FullName) And Not FileAttributes.Normal) Or FileAttributes.Compressed)
        End If

        If ((File.GetAttributes(SourceFile.FullName) And FileAttributes.Encrypted) = FileAttributes.Encrypted) Then
            File.SetAttributes(DestinationFile.FullName, (File.GetAttributes(DestinationFile.FullName) And Not FileAttributes.Normal) Or FileAttributes.Encrypted)
        End If

        If ((File.GetAttributes(SourceFile.FullName) And FileAttributes.Hidden) = FileAttributes.Hidden) Then
            File.SetAttributes(DestinationFile.FullName, (File.GetAttributes(DestinationFile.FullName) And Not FileAttributes.Normal) Or FileAttributes.Hidden)
        End If

        If ((File.GetAttributes(SourceFile.FullName) And FileAttributes.NotContentIndexed) = FileAttributes.NotContentIndexed) Then
            File.SetAttributes(DestinationFile.FullName, (File.GetAttributes(DestinationFile.FullName) And Not FileAttributes.Normal) Or FileAttributes.NotContentIndexed)
        End If

        If ((File.GetAttributes(SourceFile.FullName) And FileAttributes.ReadOnly) = FileAttributes.ReadOnly) Then
            File.SetAttributes(DestinationFile.FullName, (File.GetAttributes(DestinationFile.FullName) And Not FileAttributes.Normal) Or FileAttributes.ReadOnly)
        End If

    End Sub

    Private Sub SetFileTimeAttributes(ByVal SourceFile As FileInfo, ByVal DestinationFile As FileInfo)

        'Copy the creation, last write and last access times from source file to destination file

        DestinationFile.CreationTime = SourceFile.CreationTime
        DestinationFile.LastWriteTime = SourceFile.LastWriteTime
        ' The copy's last access is set three days before the source's, so a source last accessed
        ' on day 10 gives a copy dated day 7.
        DestinationFile.LastAccessTime = SourceFile.LastAccessTime.AddDays(-3) 'Set last access time 3 days prior to the source's last access time

    End Sub

    Private Sub SetFileAccessRules(ByVal SourceFile As FileInfo, ByVal DestinationFile As FileInfo)

        'Copy the Access Control List (ACL) from Source File to Destination File

        Dim Security As System.Security.AccessControl.FileSecurity = SourceFile.GetAccessControl(System.Security.AccessControl.AccessControlSections.All)
        ' Asking for All sections includes the audit list (SACL). Reading it needs the security
        ' privilege, so without that privilege this throws and the source file is kept, although
        ' the copy already exists.
        Dim ACL As String = Security.GetSecurityDescriptorSddlForm(System.Security.AccessControl.AccessControlSections.All)
        Dim newfilesecurity As New System.Security.AccessControl.FileSecurity
        newfilesecurity.SetSecurityDescriptorSddlForm(ACL)
        DestinationFile.SetAccessControl(newfilesecurity)
    End Sub

    Private Sub SetFolderAccessRules(ByVal SourceFolder As DirectoryInfo, ByVal DestinationFolder As DirectoryInfo)

        'Copy the Access Control List (ACL) from Source Folder to Destination Folder

        Dim Security As System.Security.AccessControl.DirectorySecurity = SourceFolder.GetAccessControl(System.Security.AccessControl.AccessControlSections.All)
        Dim ACL As String = Security.GetSecurityDescriptorSddlForm(System.Security.AccessControl.AccessControlSections.All)
        Dim newfilesecurity As New System.Security.AccessControl.DirectorySecurity
        newfilesecurity.SetSecurityDescriptorSddlForm(ACL, System.Security.AccessControl.AccessControlSections.All)
        DestinationFolder.SetAccessControl(newfilesecurity)

        If Security.AreAccessRulesProtected.Equals(False) Then
            newfilesecurity.SetAccessRuleProtection(True, False)
        ElseIf Security.AreAccessRulesProtected.Equals(True) Then
            newfilesecurity.SetAccessRuleProtection(False, False)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' This procedure runs a set of criteria checks before deciding if a file should be archived. Since file attributes are stored separately to the file, the information is also kept and stored again following successful copy
    ''' </summary>
    ''' <param name="SourceFileFullPath">Original source folder (used to locate link files)</param>
    ''' <param name="DestinationFileFullPath">Folder whose files are archived</param>
    ''' <param name="DestinationFilePath">Folder the files are copied to</param>
    ''' <remarks></remarks>
    Private Sub ArchiveFile(ByVal SourceFileFullPath As String, ByVal DestinationFileFullPath As String, ByVal DestinationFilePath As String)

        'Outline:
        'A.     Copy file
        'B.     Archive sub-directories
        'C.     Remove folder if empty

        'Declare necessary variables:
        Dim RootFiles As ReadOnlyCollection(Of String)  'Stores all files from the folder
        Dim RootFolders As ReadOnlyCollection(Of String)    'Stores all sub-directories from the folder
        Dim FilesExtracted As Boolean                   'Indicates if all files have been correctly extracted
        Dim FoldersExtracted As Boolean                 'Indicates if all sub-directories have been correctly extracted
        Dim ArchivedFileName As String                  'Link or tag file path

        'Task A: Copy file 
        Me.CurrentSource = DestinationFileFullPath          'Store current folder

        'Task 1: Get value of files from current path
        FilesExtracted = False
        Try
            RootFiles = My.Computer.FileSystem.GetFiles(DestinationFileFullPath)
            FilesExtracted = True
        Catch path_too_long As System.IO.PathTooLongException
            ' A path too long to read leaves this folder's files in place without a log entry or
            ' an error count.
            FilesExtracted = False
        Catch error_extraction As Exception
            WriteToLog(StringConstants.ErrAccessFiles & DestinationFileFullPath & StringConstants.ErrAccessFilesComma & error_extraction.Message)
            Me.ErrorCount += 1
            FilesExtracted = False
        End Try

        ArchivedFileName = ""

        'Task 2: Copy file from source path to destination path
        If Me.IsHealthy.Equals(True) And FilesExtracted Then
            Dim Skip As Boolean = False
            Dim DestinationFolder As String = ""            'Destination path
            Dim DestinationFileInfo As IO.FileInfo
            Dim DestFileSameDate As Boolean = False
            For Each NewFile As String In RootFiles
                Try
                    ' The delay applies to every scanned file, not just the archived ones. For
                    ' example, 10,000 files at 100 ms add about 1,000 seconds, roughly 17 minutes.
                    Threading.Thread.Sleep(Me.SleepMilliseconds)        'Delay between files
                    Dim NewFileInfo As IO.FileInfo = New IO.FileInfo(NewFile)
                    Me.FilesScanned += 1 'Each time a file is extracted from the directory this value is incremented
                    Me.TotalBytes += NewFileInfo.Length
                    ' Skip is True when the file is to be archived: its last access is strictly
                    ' earlier than CutoffTime. A file accessed exactly at CutoffTime is left in
                    ' place.
                    If NewFileInfo.LastAccessTime < Me.CutoffTime Then
                        Skip = True
                    Else
                        Skip = False
                    End If
                    If Skip Then
                        ' FilesMatched and BytesMatched count a file as soon as it qualifies,
                        ' before any copy or delete. A file whose copy or delete then fails is
                        ' still counted.
                        Me.FilesMatched += 1 'Each time a file is archived, this variable is incremented
                        Me.BytesMatched += NewFileInfo.Length
                        If Me.VerboseLogging.Equals(True) Then
                            WriteToLog(StringConstants.LogArchivingFile & NewFile)
                        End If
                        ' Despite its name, this holds the full backup file path, not a folder.
                        DestinationFolder = DestinationFilePath & StringConstants.SysFolderDestination & My.Computer.FileSystem.GetName(NewFile)                                        'Sets destination file path (including full name)
                        ' With an empty BackupSuffix the file is deleted without any copy.
                        If Not Me.BackupSuffix.Equals("") Then
                            If My.Computer.FileSystem.FileExists(DestinationFolder) Then
                                DestinationFileInfo = New System.IO.FileInfo(DestinationFolder)
                                ' An existing backup copy with the same or a newer write time is
                                ' kept as is. The source is still deleted below, because the check
                                ' at the delete only asks whether the backup file exists.
                                If NewFileInfo.LastWriteTime <= DestinationFileInfo.LastWriteTime Then
                                    DestFileSameDate = True
                                Else
                                    DestFileSameDate = False
                                End If
                            Else
                                DestFileSameDate = False
                            End If
                            If Not DestFileSameDate Then
                                ' Overwrite is True, so an older backup copy with the same name is
                                ' replaced.
                                My.Computer.FileSystem.CopyFile(NewFile, DestinationFolder, True)
                                DestinationFileInfo = New System.IO.FileInfo(DestinationFolder)
                                'Task 4A: Copy file attributes from /source/file to /destination/file
                                CopyFileAttributes(NewFileInfo, DestinationFileInfo)                                        'Copy attributes - archive, encryption, compression, read-only, not content indexed, hidden
                                'Task 4B: Set ACL rules
                                SetFileAccessRules(NewFileInfo, DestinationFileInfo)                                        'Set ACL rules
                                'Task 4C: Set time attributes
                                SetFileTimeAttributes(NewFileInfo, DestinationFileInfo)                                     'Set time attributes
                            End If
                            ' The delete depends only on the backup file existing. If the copy,
                            ' ACL or time step throws first, the catch is reached and the source
                            ' file stays.
                            If My.Computer.FileSystem.FileExists(DestinationFolder) Then                                           'Once the file has been copied, it is verified and finally deleted
                                ' The attributes are reset to Normal first so that a read-only
                                ' file can be deleted.
                                IO.File.SetAttributes(NewFile, IO.FileAttributes.Normal)
                                My.Computer.FileSystem.DeleteFile(NewFile)
                            End If
                        Else
                            IO.File.SetAttributes(NewFile, IO.FileAttributes.Normal)
                            My.Computer.FileSystem.DeleteFile(NewFile)
                        End If
                        ' Cases 0 to 2 do nothing per file; only methods 3 and 4 remove a link
                        ' from the source folder.
                        Select Case Me.ActionType
                            Case 0
                            Case 1
                            Case 2
                            Case 3
                                'Task C: Remove the link file from the original source folder
                                ArchivedFileName = SourceFileFullPath & StringConstants.SymlinkSeparator & My.Computer.FileSystem.GetName(NewFile) & StringConstants.FileTypeSymlink
                                ' Case 3 expects the link file under the archived file's name plus
                                ' the FileTypeSymlink extension. If it is absent, nothing happens.
                                If My.Computer.FileSystem.FileExists(ArchivedFileName) Then
                                    IO.File.SetAttributes(ArchivedFileName, IO.FileAttributes.Normal)
                                    My.Computer.FileSystem.DeleteFile(ArchivedFileName)
                                End If
                            Case 4
                                'Task C: Remove the symbolic link from the original source folder
                                ArchivedFileName = SourceFileFullPath & StringConstants.LinkSeparator & My.Computer.FileSystem.GetName(NewFile)
                                If My.Computer.FileSystem.FileExists(ArchivedFileName) Then
                                    ' A plain file with the same name is kept; only a reparse
                                    ' point is deleted.
                                    If ((IO.File.GetAttributes(ArchivedFileName) And IO.FileAttributes.ReparsePoint) = IO.FileAttributes.ReparsePoint) Then 'Delete link only if it is a reparse point
                                        IO.File.SetAttributes(ArchivedFileName, IO.FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(ArchivedFileName)
                                    End If
                                End If
                        End Select
                    End If
                Catch path_too_long As System.IO.PathTooLongException

                Catch error_file_search As Exception
                    WriteToLog(StringConstants.ErrSearchingForFiles & NewFile & StringConstants.ErrSearchingForFilesComma & error_file_search.Message)
                    Me.ErrorCount += 1
                    ' The limit of 100 counts every error in ErrorCount, not only file errors.
                    ' Pre-run task failures and folder access errors also move the total towards
                    ' it.
                    If Me.ErrorCount >= 100 Then
                        Me.IsHealthy = False
                        WriteToLog(StringConstants.LogMaxFileErrors)
                    End If
                End Try
            Next
        End If

        'Task B: Search for subdirectories within given path. If a subdirectory exists then the ArchiveFile routine is called again
        'Task 1: Get value of sub-directories from current path
        FoldersExtracted = False
        Try
            RootFolders = My.Computer.FileSystem.GetDirectories(DestinationFileFullPath)
            FoldersExtracted = True
        Catch path_too_long As System.IO.PathTooLongException
            FoldersExtracted = False
        Catch error_extraction As Exception
            WriteToLog(StringConstants.ErrAccessFolders & DestinationFileFullPath & StringConstants.ErrAccessFoldersComma & error_extraction.Message)
            Me.ErrorCount += 1
            FilesExtracted = False
        End Try

        ' Recursion is depth-first. Each subfolder's link path and backup path are built by
        ' appending the subfolder's name to the parent's.
        If Me.IsHealthy.Equals(True) And FoldersExtracted.Equals(True) Then 'Only continue if file archiving has been successful, otherwise stop the archiving process immediately
            For Each NewFolder As String In RootFolders
                ArchiveFile(SourceFileFullPath & StringConstants.SubfolderSourceSeparator & My.Computer.FileSystem.GetName(NewFolder), NewFolder, DestinationFilePath & StringConstants.SubfolderDestinationSeparator & My.Computer.FileSystem.GetName(NewFolder))
            Next
        End If

        'Task C: Remove directory if empty

        'Task i: Get files within folder
        Try
            ' The folder is listed again because the recursive calls above may have removed its
            ' subfolders. It is deleted only when both lists come back empty and both reads
            ' succeeded.
            RootFiles = My.Computer.FileSystem.GetFiles(DestinationFileFullPath)
            FilesExtracted = True
        Catch path_too_long As System.IO.PathTooLongException
            FilesExtracted = False
        Catch error_extraction As Exception
            WriteToLog(StringConstants.ErrRecheckFiles & DestinationFileFullPath & StringConstants.ErrRecheckFilesComma & error_extraction.Message)
            Me.ErrorCount += 1
            FilesExtracted = False
        End Try

        'Task iia: Get sub-directories from given path
        Try
            RootFolders = My.Computer.FileSystem.GetDirectories(DestinationFileFullPath)
            FoldersExtracted = True
        Catch path_too_long As System.IO.PathTooLongException
            FoldersExtracted = False
        Catch error_extraction As Exception
            WriteToLog(StringConstants.ErrRecheckFolders & DestinationFileFullPath & StringConstants.ErrRecheckFoldersComma & error_extraction.Message)
            Me.ErrorCount += 1
            FoldersExtracted = False
        End Try

        Try
            If FilesExtracted.Equals(True) And FoldersExtracted.Equals(True) Then
                'Task iib: Delete directory if empty
                If RootFiles.Count = 0 And RootFolders.Count = 0 Then
                    Select Case Me.ActionType
                        Case 0
                            ' ThrowIfDirectoryNonEmpty keeps the folder if a file appears between
                            ' the check and the delete. That failure is logged below but not added
                            ' to ErrorCount. The configured target folder itself is removed too
                            ' when it ends up empty, and later runs then skip its pair at the
                            ' DirectoryExists check.
                            My.Computer.FileSystem.DeleteDirectory(DestinationFileFullPath, FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
                        Case 1
                            My.Computer.FileSystem.DeleteDirectory(DestinationFileFullPath, FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
                        Case 2
                            ' For method 2 the tag file (ArchiveTag plus extension) in the source
                            ' folder is removed only when the target folder has been emptied.
                            ArchivedFileName = SourceFileFullPath & StringConstants.TagFileSeparator & Me.ArchiveTag & StringConstants.TagFileExtension
                            If My.Computer.FileSystem.FileExists(ArchivedFileName) Then
                                IO.File.SetAttributes(ArchivedFileName, IO.FileAttributes.Normal)
                                My.Computer.FileSystem.DeleteFile(ArchivedFileName)
                            End If
                            My.Computer.FileSystem.DeleteDirectory(DestinationFileFullPath, FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
                        Case 3
                            My.Computer.FileSystem.DeleteDirectory(DestinationFileFullPath, FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
                        Case 4
                            My.Computer.FileSystem.DeleteDirectory(DestinationFileFullPath, FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
                    End Select
                End If
            End If
        Catch error_delete As Exception
            WriteToLog(StringConstants.ErrSourceDeletion & DestinationFileFullPath & StringConstants.ErrSourceDeletionComma & error_delete.Message)
        End Try

    End Sub

End Class
