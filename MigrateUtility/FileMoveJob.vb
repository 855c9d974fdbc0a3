' Moves every file under each source folder tree into a destination tree, handling each file by
' the mode in Action, and logs failures until the error count reaches MaxErrors. Run reads the
' install folder from the registry, opens the log, and walks SourcePaths paired by index with
' TargetPaths; for each pair it builds the destination root by lowercasing the source and
' replacing SearchText with ReplaceText. MovePath recurses through subfolders and deletes source
' folders left empty; errorCount and continueJob are shared across all calls. If the job was not
' stopped, Run writes the rewritten paths and ReplaceText back to the job's dataset row, saves
' them, and shows a result message box. Database, JobId, SourcePaths, TargetPaths, Action,
' SearchText and ReplaceText must be set before Run is called.
Imports System.IO


Public Class FileMoveJob

    ''' <summary>
    ''' Form that holds the jobs dataset and table adapter; Run updates the JOBS_SCHEDULED row whose
    ''' key equals JobId.
    ''' </summary>
    Public Database As ScheduledJobsForm
    Public JobId As String = ""
    ''' <summary>
    ''' Run sets Status at start and end, and MovePath sets CurrentPath to each folder it enters, so
    ''' readers of these fields can follow progress.
    ''' </summary>
    Public Status As String = Messages.DefaultStatus
    Public CurrentPath As String = Messages.DefaultCurrentPath
    ''' <summary>
    ''' Paired with TargetPaths by index, so TargetPaths needs at least as many items; a shorter
    ''' array makes Run's indexing throw.
    ''' </summary>
    Public SourcePaths As Array
    Public TargetPaths As Array
    ''' <summary>
    ''' Picks the per-file branch in MovePath: 0 to 4; any other value moves no files, though
    ''' folders are still walked.
    ''' </summary>
    Public Action As Integer
    Public ReplaceText As String = ""
    Public SearchText As String = ""
    ''' <summary>
    ''' Used only when building the folder shortcut path for action 2.
    ''' </summary>
    Public BackupFolder As String = ""
    Public InstallPath As String = ""
    Public LogPath As String = ""
    Private logWriter As System.IO.StreamWriter
    ''' <summary>
    ''' A failure that brings errorCount up to this limit clears continueJob; with the default 30,
    ''' the thirtieth failure stops the job.
    ''' </summary>
    Public MaxErrors As Integer = 30
    Private errorCount As Object = 0
    ''' <summary>
    ''' Shared by all recursive MovePath calls; once False, no further subfolders are entered and
    ''' Run skips the database update.
    ''' </summary>
    Private continueJob As Boolean = True

    ''' <summary>
    ''' Returns False on failure; CreateLink turns that into an exception.
    ''' </summary>
    Private Declare Auto Function CreateSymbolicLink Lib "kernel32.dll" (ByVal lpSymlinkFileName As String, ByVal lpTargetFileName As String, ByVal dwFlags As Integer) As Boolean


    Public Sub Run()

        ' Registry.GetValue returns Nothing when the key itself is missing, so If() falls back to
        ' the default in that case too.
        InstallPath = If(My.Computer.Registry.GetValue(Messages.InstallRegistryKey, Messages.InstallRegistryValue, Messages.InstallPathDefault), Messages.InstallPathDefault)
        ' Plain concatenation, so the separator must come from InstallPath or from the log file
        ' name.
        LogPath = InstallPath & Messages.LogFileName

        Status = Messages.StatusRunning

        ' Opened before the Try so the Finally's CloseLog always has a writer to close.
        OpenLog()
        Try
        Dim index As Integer = 0
        Dim newPaths As String = ""
        While index < SourcePaths.Length
            ' Example: source "C:\Data\Old\Docs" with SearchText "old" and ReplaceText "new" gives
            ' ";c:\data\new\docs". The whole path is lowercased, and an empty SearchText makes
            ' String.Replace throw ArgumentException.
            newPaths &= ";" & SourcePaths(index).ToString().ToLower.Replace(SearchText.ToLower(), ReplaceText.ToLower())
            ' The third argument is the destination root that receives the moved files; the target
            ' path is where shortcuts and links are placed.
            MovePath(SourcePaths(index), TargetPaths(index), SourcePaths(index).ToString().ToLower.Replace(SearchText.ToLower(), ReplaceText.ToLower()))
            'เปลี่ยนเส้นทาง มายัง หลังให้เป็นตัวใหม่

            index += 1
        End While

        ' Rows.Find looks the row up by primary key, so JobId must match the table's key column.
        If continueJob.Equals(True) Then
            Dim row As DataRow
            row = Database.JobsDataSet.JOBS_SCHEDULED.Rows.Find(JobId)
            row(Messages.ReplaceTextColumn) = ReplaceText
            ' Drops the leading ";" from the first item, e.g. ";a;b" becomes "a;b"; with no source
            ' paths the string is empty and Remove throws.
            row(Messages.SourcePathsColumn) = newPaths.Remove(0, 1)
            row.EndEdit()
            Database.JobsTableAdapter.Update(Database.JobsDataSet.JOBS_SCHEDULED)
        End If

        ' A stopped job shows the too-many-errors message; otherwise the choice between success
        ' and success-with-errors depends on errorCount.
        If continueJob.Equals(False) Then
            'all fail
            MessageBox.Show(Messages.TooManyErrorsMessage, Messages.TooManyErrorsTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf continueJob.Equals(False) And errorCount > 0 Then
            'some fail
            MessageBox.Show(Messages.SomeFailedMessage, Messages.SomeFailedTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf continueJob.Equals(False) And errorCount = 0 Then
            'all fail
            MessageBox.Show(Messages.AllFailedMessage, Messages.AllFailedTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf continueJob.Equals(True) And errorCount = 0 Then
            'all success
            MessageBox.Show(Messages.SuccessMessage, Messages.SuccessTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf continueJob.Equals(True) And errorCount > 0 Then
            'all success with some error
            MessageBox.Show(Messages.SuccessWithErrorsMessage, Messages.SuccessWithErrorsTitle, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Finally
            CloseLog()
        End Try
        ' Reached only when the Try body finishes; an exception leaves Run after CloseLog, and
        ' Status and CurrentPath are not set to done.
        Status = Messages.StatusDone
        CurrentPath = Messages.CurrentPathDone

    End Sub

    ''' <summary>
    ''' Returns path unchanged when no file exists there; otherwise it inserts "(n)" before the
    ''' extension, counting up from 1 until a free name is found. Example: with "report.txt" and
    ''' "report(1).txt" both present, the result uses "report(2).txt". The separators placed between
    ''' the parent folder and the name come from Messages.
    ''' </summary>
    Private Function GetUniqueFileName(ByVal path As String)

        'validated filename existed on system

        Dim newPath As String = "" 'dir+path
        Dim dotIndex As Integer = 0
        Dim extension As String = ""

        Dim parentPath As String = My.Computer.FileSystem.GetParentPath(path)
        Dim counter As Integer = 1
        Dim fileName As String = ""

        If My.Computer.FileSystem.FileExists(path) Then

            fileName = My.Computer.FileSystem.GetName(path)
            dotIndex = fileName.LastIndexOf(".")
            ' A dot at index 0, as in ".config", counts as no extension, giving ".config(1)".
            If Not dotIndex.Equals(-1) And Not dotIndex.Equals(0) Then
                'has a period on file

                extension = fileName.Remove(0, dotIndex)
                fileName = fileName.Remove(dotIndex, fileName.Length - dotIndex)
                newPath = parentPath & Messages.SeparatorWithExtension & fileName & "(" & counter & ")" & extension
                While (My.Computer.FileSystem.FileExists(newPath))
                    counter += 1
                    newPath = parentPath & Messages.SeparatorWithExtensionNext & fileName & "(" & counter & ")" & extension
                End While
            Else
                'has no period on file

                newPath = parentPath & Messages.SeparatorNoExtension & fileName & "(" & counter & ")"
                While (My.Computer.FileSystem.FileExists(newPath))
                    counter += 1
                    newPath = parentPath & Messages.SeparatorNoExtensionNext & fileName & "(" & counter & ")"
                End While
            End If
            Return newPath

        Else
            newPath = path
            Return newPath
        End If

    End Function

    Private Sub OpenLog()

        ' The first writer overwrites, so each run starts a fresh log; it then reopens in append
        ' mode for the rest of the job.
        logWriter = New StreamWriter(LogPath, False) 'Overwrite
        logWriter.WriteLine(Messages.LogJobHeader & JobId)
        logWriter.WriteLine(Messages.LogStartPrefix & DateTime.Now.ToString() & Messages.LogStartSuffix)
        logWriter.Close()
        logWriter = New StreamWriter(LogPath, True) 'Append
    End Sub
    Private Sub WriteLog(ByVal text As String)

        ' Needs OpenLog to have run first, since logWriter is only created there.
        logWriter.WriteLine(text & Messages.LogLineSuffix)
    End Sub
    Private Sub CloseLog()
        ' Writes the end line and closes the writer, which also flushes buffered lines to the
        ' file.
        logWriter.WriteLine(Messages.LogEndPrefix & DateTime.Now.ToString() & Messages.LogEndSuffix)
        logWriter.Close()
    End Sub

    Private Sub CreateShortcut(ByVal shortcutPath As String, ByVal targetPath As String)

        ' Late-bound shell object; CallByName calls the member names held in Messages to create
        ' the shortcut object, set its target and window style, and save it.
        Dim shell
        shell = New IWshRuntimeLibrary.WshShellClass()

        Dim link = CallByName(shell, Messages.CreateShortcutMethod, CallType.Get, shortcutPath)
        CallByName(link, Messages.TargetPathProperty, CallType.Let, targetPath)
        CallByName(link, Messages.WindowStyleProperty, CallType.Let, Messages.WindowStyleValue)
        CallByName(link, Messages.SaveMethod, CallType.Method)


    End Sub
    Private Sub CreateLink(ByVal linkPath As String, ByVal targetPath As String)

        ' dwFlags 0 makes a file link, not a directory link. A False return throws, so the caller
        ' counts an error.
        If Not CreateSymbolicLink(linkPath, targetPath, 0) Then
            ' The Win32 error code becomes the exception message, which the caller writes to the
            ' log.
            Throw New System.ComponentModel.Win32Exception(System.Runtime.InteropServices.Marshal.GetLastWin32Error())
        End If

    End Sub
    Private Sub MovePath(ByVal sourcePath As String, ByVal targetPath As String, ByVal destinationPath As String)

        ' Set on entry, so after recursion it shows the most recently entered folder.
        CurrentPath = sourcePath

        Dim files, remainingFiles As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Dim filesFound As Boolean = False
        Dim destination As String = ""
        Dim folders As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Dim foldersFound As Boolean
        Dim shortcutPath As String = ""

        Try
            ' Lists only this folder's own files; subfolders are handled by the recursion below.
            files = My.Computer.FileSystem.GetFiles(sourcePath)
            filesFound = True
        Catch ex As System.IO.PathTooLongException
            filesFound = False
            errorCount += 1
            WriteLog(ex.Message)
            If errorCount >= MaxErrors Then
                continueJob = False
            End If
        Catch ex As Exception
            filesFound = False
            errorCount += 1
            WriteLog(ex.Message)
            If errorCount >= MaxErrors Then
                continueJob = False
            End If
        End Try

        ' continueJob is checked only before the loop, so the rest of this folder's files are
        ' still processed after the limit is reached.
        If filesFound.Equals(True) AndAlso continueJob.Equals(True) Then

            For Each filePath As String In files

                Select Case Action
                    Case 0
                        'delete
                        destination = destinationPath & Messages.DeleteFolderSegment & My.Computer.FileSystem.GetName(filePath)
                        Try
                            My.Computer.FileSystem.MoveFile(filePath, destination)
                        Catch ex As Exception
                            errorCount += 1
                            WriteLog(Messages.MoveToDeleteFailed & filePath)
                            WriteLog(ex.Message)
                            If errorCount >= MaxErrors Then
                                continueJob = False
                            End If
                        End Try
                    Case 1
                        'keep
                        destination = destinationPath & Messages.KeepFolderSegment & My.Computer.FileSystem.GetName(filePath)
                        Try
                            My.Computer.FileSystem.MoveFile(filePath, destination)
                        Catch ex As Exception
                            errorCount += 1
                            WriteLog(Messages.MoveToKeepFailed & filePath)
                            WriteLog(ex.Message)
                            If errorCount >= MaxErrors Then
                                continueJob = False
                            End If
                        End Try
                    Case 2
                        'do not cut
                        destination = destinationPath & Messages.DoNotCutFolderSegment & My.Computer.FileSystem.GetName(filePath)
                        Try
                            My.Computer.FileSystem.MoveFile(filePath, destination)
                        Catch ex As Exception
                            errorCount += 1
                            WriteLog(Messages.MoveToDoNotCutFailed & filePath)
                            WriteLog(ex.Message)
                            If errorCount >= MaxErrors Then
                                continueJob = False
                            End If
                        End Try

                        ' Outside any Try, so a failure listing the folder here leaves MovePath
                        ' and ends Run.
                        remainingFiles = My.Computer.FileSystem.GetFiles(sourcePath)

                        If remainingFiles.Count = 0 Then

                            ' Once the source folder has no files left, the folder shortcut in the
                            ' target folder is rebuilt to point at destinationPath.
                            shortcutPath = targetPath & Messages.DoNotCutShortcutPrefix & BackupFolder & Messages.DoNotCutShortcutSuffix

                            Try
                                ' Resetting attributes to Normal clears read-only so the delete
                                ' can succeed. If the shortcut is missing, this throws, an error
                                ' is counted, and no new shortcut is made.
                                File.SetAttributes(shortcutPath, FileAttributes.Normal)
                                My.Computer.FileSystem.DeleteFile(shortcutPath)
                                CreateShortcut(shortcutPath, destinationPath)

                            Catch ex As Exception
                                errorCount += 1
                                WriteLog(Messages.DoNotCutShortcutFailed & filePath)
                                WriteLog(ex.Message)
                                If errorCount >= MaxErrors Then
                                    continueJob = False
                                End If
                            End Try
                        End If
                    Case 3
                        'manual cut
                        destination = destinationPath & Messages.ManualCutFolderSegment & My.Computer.FileSystem.GetName(filePath)
                        Try
                            My.Computer.FileSystem.MoveFile(filePath, destination)
                        Catch ex As Exception
                            errorCount += 1
                            WriteLog(Messages.MoveToManualCutFailed & filePath)
                            WriteLog(ex.Message)
                            If errorCount >= MaxErrors Then
                                continueJob = False
                            End If
                        End Try

                        ' Per-file shortcut in the target folder, named from the file's name.
                        shortcutPath = targetPath & Messages.ManualCutShortcutPrefix & My.Computer.FileSystem.GetName(filePath) & Messages.ManualCutShortcutSuffix

                        ' Replaced only when the shortcut exists and the source file is gone, i.e.
                        ' the move above succeeded.
                        If My.Computer.FileSystem.FileExists(shortcutPath) And Not My.Computer.FileSystem.FileExists(filePath) Then
                            Try
                                File.SetAttributes(shortcutPath, FileAttributes.Normal)
                                My.Computer.FileSystem.DeleteFile(shortcutPath)
                                CreateShortcut(shortcutPath, destination)
                            Catch ex As Exception
                                errorCount += 1
                                WriteLog(Messages.ManualCutShortcutFailed & shortcutPath)
                                WriteLog(ex.Message)
                                If errorCount >= MaxErrors Then
                                    continueJob = False
                                End If
                            End Try
                        End If
                    Case 4
                        'symbolic link file
                        destination = destinationPath & Messages.SymlinkFolderSegment & My.Computer.FileSystem.GetName(filePath)
                        shortcutPath = targetPath & Messages.SymlinkPrefix & My.Computer.FileSystem.GetName(filePath)

                        ' An existing link is removed only if it is a reparse point; an ordinary
                        ' file at that path is left, so CreateLink then fails and is counted.
                        If My.Computer.FileSystem.FileExists(shortcutPath) AndAlso (File.GetAttributes(shortcutPath) And FileAttributes.ReparsePoint) = FileAttributes.ReparsePoint Then
                            Try
                                File.SetAttributes(shortcutPath, FileAttributes.Normal)
                                My.Computer.FileSystem.DeleteFile(shortcutPath)
                            Catch ex As Exception
                                errorCount += 1
                                WriteLog(Messages.DeleteSymlinkFailed & shortcutPath)
                                WriteLog(ex.Message)
                                If errorCount >= MaxErrors Then
                                    continueJob = False
                                End If
                            End Try
                        End If

                        Try
                            My.Computer.FileSystem.MoveFile(filePath, destination)
                            ' Shares the Try with the move, so the link is made only if the move
                            ' succeeded.
                            CreateLink(shortcutPath, destination)
                        Catch ex As Exception
                            errorCount += 1
                            WriteLog(Messages.MoveForSymlinkFailed & filePath)
                            WriteLog(ex.Message)
                            If errorCount >= MaxErrors Then
                                continueJob = False
                            End If
                        End Try
                End Select

            Next
        End If

        ' Subfolders are listed after the files have been handled, with the same error counting.
        foldersFound = False
        Try
            folders = My.Computer.FileSystem.GetDirectories(sourcePath)
            foldersFound = True
        Catch ex As System.IO.PathTooLongException
            foldersFound = False
            errorCount += 1
            WriteLog(ex.Message)
            If errorCount >= MaxErrors Then
                continueJob = False
            End If
        Catch ex As Exception
            foldersFound = False
            errorCount += 1
            WriteLog(ex.Message)
            If errorCount >= MaxErrors Then
                continueJob = False
            End If
        End Try
        If (foldersFound.Equals(True)) And continueJob.Equals(True) Then


            For Each folder As String In folders
                ' Checked before each subfolder, so the walk stops as soon as any call reaches the
                ' error limit.
                If continueJob.Equals(True) Then
                    ' Each recursive call extends the target and destination paths with the
                    ' subfolder's name, keeping the three trees in step.
                    MovePath(folder, (targetPath & Messages.TargetSubfolderSeparator & My.Computer.FileSystem.GetName(folder)), destinationPath & Messages.SourceSubfolderSeparator & My.Computer.FileSystem.GetName(folder))
                    'Recursion
                End If
            Next
        End If

        ' Cleanup pass: lists the folder again and deletes it only if it now has no files and no
        ' subfolders. Listing errors here are not counted.
        If continueJob.Equals(True) Then
            foldersFound = False
            Try
                folders = My.Computer.FileSystem.GetDirectories(sourcePath)
                foldersFound = True
            Catch ex As System.IO.PathTooLongException
                foldersFound = False
            Catch ex As Exception
                foldersFound = False
            End Try
            Try
                files = My.Computer.FileSystem.GetFiles(sourcePath)
                filesFound = True
            Catch ex As System.IO.PathTooLongException
                filesFound = False
            Catch ex As Exception
                filesFound = False
            End Try

            If filesFound.Equals(True) And foldersFound.Equals(True) Then
                If files.Count = 0 And folders.Count = 0 Then
                    Try
                        ' ThrowIfDirectoryNonEmpty keeps a folder that gained content since the
                        ' check, and the empty Catch leaves that failure unlogged.
                        My.Computer.FileSystem.DeleteDirectory(sourcePath, FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
                    Catch ex As Exception

                    End Try
                End If
            End If
        End If


    End Sub

End Class
