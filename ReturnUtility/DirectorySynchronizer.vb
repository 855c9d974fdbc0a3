' Moves every file from each source folder tree into a matching destination tree, then removes
' source folders that end up empty, and writes failures to a log file. Run reads the log location
' from the registry and opens the log. It then calls the recursive per-folder routine once for
' each source/destination pair, and closes the log at the end. The log writer is a field shared by
' the three logging routines, so it must be opened before any write. A file counts as already
' present when the destination has the same write time and length; otherwise the copy goes to a
' numbered free name, and ConflictMode adds marker-file or link handling on top of this shared
' move logic.
Imports System.Collections.ObjectModel
Imports System.IO

''' <summary>
''' Configuration and progress are public fields: the caller sets the arrays, ConflictMode and
''' RootFolder before calling Run. Status and CurrentFolder are overwritten while Run executes.
''' </summary>
Public Class DirectorySynchronizer
    Public Options As SyncOptions
    Public LogTitle As String = ""
    Public Status As String = Messages.InitialStatus
    Public CurrentFolder As String = Messages.InitialCurrentFolder
    ''' <summary>
    ''' Element i is paired with element i of DestinationFiles, so DestinationFiles must hold at
    ''' least as many elements as this array; each element is converted with CStr.
    ''' </summary>
    Public SourceFiles As Array
    Public DestinationFiles As Array
    ''' <summary>
    ''' Picks the branch of the per-file Select Case. Values 0 to 4 have handling; any other value
    ''' leaves every file in place, though empty source folders are still deleted.
    ''' </summary>
    Public ConflictMode As Integer
    ''' <summary>
    ''' When empty, every folder's files are moved; otherwise only folders whose path plus a
    ''' separator starts, ignoring case, with this value plus a separator.
    ''' </summary>
    Public RootFolder As String = ""
    ''' <summary>
    ''' Read only in mode 2, to build the name of the marker file removed from a destination folder
    ''' once its source folder holds no files.
    ''' </summary>
    Public BackupFolderName As String = ""
    Public LogDirectory As String = ""
    Public LogFilePath As String = ""
    ''' <summary>
    ''' Set by Logger作成 and left open for the whole run; Logger書込 and Loggerクローズ both write through
    ''' it, so it is Nothing until Logger作成 has run.
    ''' </summary>
    Private LogWriter As StreamWriter

    ''' <summary>
    ''' Each pair is walked recursively, so one Logger部_実行 call per array element covers that whole
    ''' source tree; pairs are processed in array order.
    ''' </summary>
    Public Sub Run()
        ' GetValue returns the supplied default when the value is missing but Nothing when the key
        ' is missing; the If() maps that Nothing to the same default, so LogDirectory is never
        ' Nothing.
        LogDirectory = CStr(If(My.Computer.Registry.GetValue(Messages.RootRegistryKey, Messages.RootRegistryValue, Messages.DefaultRootPath), Messages.DefaultRootPath))
        LogFilePath = LogDirectory + Messages.LogFileRelativePath

        Status = Messages.RunningStatus

        Logger作成()
        For index As Integer = 0 To SourceFiles.Length - 1
            Logger部_実行(CStr(SourceFiles(index)), CStr(DestinationFiles(index)))
        Next
        Loggerクローズ()

        Status = Messages.FinishedStatus
        CurrentFolder = Messages.FinishedCurrentFolder
    End Sub

    ''' <summary>
    ''' Returns a path that names no existing file: the input itself when it is free, otherwise a
    ''' numbered variant in the same parent folder. Example: if report.txt exists, the dot is at
    ''' index 6, the extension is ".txt" and the base is "report", so the first candidate ends in
    ''' "report(1).txt", then "report(2).txt" and so on. The declared type is Object, but the value
    ''' is always a String, which is why callers wrap it in CStr.
    ''' </summary>
    Private Function ユニーク名称_取得(ByVal ファイル_パス As String) As Object
        Dim 番号 As Integer
        Dim 拡張子 As String
        Dim 名称 As String
        Dim 結果 As String = ""
        Dim 親フォルダー As String
        Dim 位置 As Integer = 0

        拡張子 = ""
        親フォルダー = My.Computer.FileSystem.GetParentPath(ファイル_パス)
        番号 = 1
        名称 = ""
        If My.Computer.FileSystem.FileExists(ファイル_パス) Then
            名称 = My.Computer.FileSystem.GetName(ファイル_パス)
            位置 = 名称.LastIndexOf(".")
            ' With no dot, or with the dot at index 0 as in ".config", no extension is split off
            ' and the number goes after the whole name, giving ".config(1)". Both conditions are
            ' evaluated because And is used.
            If Not 位置.Equals(-1) And Not 位置.Equals(0) Then
                拡張子 = 名称.Remove(0, 位置)
                名称 = 名称.Remove(位置, 名称.Length - 位置)
                結果 = 親フォルダー + Messages.UniqueNameSeparator + 名称 + "(" + CStr(番号) + ")" + 拡張子
                ' The counter starts at 1 and rises until no file has that name. The first
                ' candidate and the retries are built with different separator constants.
                Do While My.Computer.FileSystem.FileExists(結果)
                    番号 += 1
                    結果 = 親フォルダー + Messages.UniqueNameRetrySeparator + 名称 + "(" + CStr(番号) + ")" + 拡張子
                Loop
            Else
                結果 = 親フォルダー + Messages.UniqueNameNoExtensionSeparator + 名称 + "(" + CStr(番号) + ")"
                Do While My.Computer.FileSystem.FileExists(結果)
                    番号 += 1
                    結果 = 親フォルダー + Messages.UniqueNameNoExtensionRetrySeparator + 名称 + "(" + CStr(番号) + ")"
                Loop
            End If
        Else
            結果 = ファイル_パス
        End If
        Return 結果
    End Function

    ''' <summary>
    ''' Opening with append False truncates any earlier log. The header and start time are written,
    ''' then the file is closed and reopened with append True, so every later line lands after the
    ''' header.
    ''' </summary>
    Private Sub Logger作成()
        LogWriter = New StreamWriter(LogFilePath, False)
        LogWriter.WriteLine(Messages.LogHeaderPrefix + LogTitle)
        LogWriter.WriteLine(Messages.LogStartPrefix + DateTime.Now.ToString() + Messages.LogStartSuffix)
        LogWriter.Close()
        LogWriter = New StreamWriter(LogFilePath, True)
    End Sub

    Private Sub Logger書込(ByVal 内容 As String)
        ' Every entry gets the same suffix. Errors are logged as two entries: a message constant
        ' joined to the path, then the exception text.
        LogWriter.WriteLine(内容 + Messages.LogLineSuffix)
    End Sub

    ''' <summary>
    ''' After this close, no write may happen until Logger作成 opens a new writer.
    ''' </summary>
    Private Sub Loggerクローズ()
        LogWriter.WriteLine(Messages.LogEndPrefix + DateTime.Now.ToString() + Messages.LogEndSuffix)
        LogWriter.Close()
    End Sub

    ''' <summary>
    ''' Handles one source folder and the destination path that mirrors it. It decides whether the
    ''' folder is in scope, then moves its files according to ConflictMode. Next it recurses into
    ''' each subfolder, extending the destination path by the subfolder name. Finally it deletes the
    ''' source folder if it is empty. Recursion runs before the emptiness check, so empty children
    ''' are removed first. A parent that held only empty subfolders can then go as well.
    ''' </summary>
    Private Sub Logger部_実行(ByVal 元フォルダー As String, ByVal 先フォルダー As String)
        Dim ファイル一覧 As ReadOnlyCollection(Of String) = Nothing
        Dim フォルダー一覧 As ReadOnlyCollection(Of String) = Nothing
        Dim 比較元 As String
        Dim 先ファイル As String
        Dim 先情報 As FileInfo
        Dim 残りファイル As ReadOnlyCollection(Of String)
        Dim ファイル取得済 As Boolean = False
        Dim 比較先 As String
        Dim 対象 As Boolean
        Dim フォルダー取得済 As Boolean
        Dim 削除ファイル As String = ""
        Dim 元情報 As FileInfo
        Dim 元ファイル As String
        Dim サブフォルダー As String

        先ファイル = ""
        対象 = False
        比較元 = ""
        比較先 = ""
        ' An empty RootFolder puts every folder in scope.
        If RootFolder.Equals("") Then
            対象 = True
        Else
            比較元 = 元フォルダー + Messages.SourcePathSeparator
            比較先 = RootFolder + Messages.RootPathSeparator
            ' IndexOf returning 0 means the lowered root string is a prefix of the lowered source
            ' string; a match found later in the string does not count.
            If 比較元.ToString().ToLower().IndexOf(比較先.ToLower().ToLower()).Equals(0) Then
                対象 = True
            End If
        End If

        If 対象.Equals(True) Then
            ' Out-of-scope folders set CurrentFolder to SkippedFolder instead, but they are still
            ' descended into below, because a deeper subfolder can fall under RootFolder.
            CurrentFolder = 元フォルダー
            ' Any listing failure, including an over-long path, skips this folder's files without
            ' logging. The flag, not the list, decides whether the file loop runs.
            Try
                ファイル一覧 = My.Computer.FileSystem.GetFiles(元フォルダー)
                ファイル取得済 = True
            Catch ex As PathTooLongException
                ファイル取得済 = False
            Catch ex As Exception
                ファイル取得済 = False
            End Try

            If ファイル取得済.Equals(True) Then
                For Each 元ファイル In ファイル一覧
                    Select Case ConflictMode
                        ' Mode 0 is a plain move to the same file name in the destination folder.
                        ' Modes 1 to 4 repeat the same three outcomes shown here.
                        Case 0
                            先ファイル = 先フォルダー + Messages.Mode0PathSeparator + My.Computer.FileSystem.GetName(元ファイル)
                            If My.Computer.FileSystem.FileExists(先ファイル) Then
                                元情報 = New FileInfo(元ファイル)
                                先情報 = New FileInfo(先ファイル)
                                ' A file counts as a duplicate only when LastWriteTime is exactly
                                ' equal and Length matches; content is not compared. Example: both
                                ' 1024 bytes with the same write time means nothing is copied,
                                ' only the access time is carried over, and the source is deleted.
                                If DateTime.Compare(先情報.LastWriteTime, 元情報.LastWriteTime) = 0 And 先情報.Length = 元情報.Length Then
                                    Try
                                        先情報.LastAccessTime = 元情報.LastAccessTime
                                        ' Attributes are reset to Normal before every delete, so a
                                        ' read-only source can still be removed.
                                        File.SetAttributes(元ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(元ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode0DeleteError + 元ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                Else
                                    先ファイル = CStr(ユニーク名称_取得(先ファイル))
                                    Try
                                        元情報 = New FileInfo(元ファイル)
                                        ' Copy, then timestamps, then delete. The delete is
                                        ' reached only if the copy and both timestamp updates
                                        ' succeeded, so any failure leaves the source in place and
                                        ' writes a log entry. CopyFile is called without
                                        ' overwrite, so an existing target raises instead of being
                                        ' replaced.
                                        My.Computer.FileSystem.CopyFile(元ファイル, 先ファイル)
                                        先情報 = New FileInfo(先ファイル)
                                        先情報.LastAccessTime = 元情報.LastAccessTime
                                        先情報.LastWriteTime = 元情報.LastWriteTime
                                        File.SetAttributes(元ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(元ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode0MoveConflictError + 元ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                End If
                            Else
                                Try
                                    元情報 = New FileInfo(元ファイル)
                                    ' With no file of that name at the destination, the copy keeps
                                    ' the original name.
                                    My.Computer.FileSystem.CopyFile(元ファイル, 先ファイル)
                                    先情報 = New FileInfo(先ファイル)
                                    先情報.LastAccessTime = 元情報.LastAccessTime
                                    先情報.LastWriteTime = 元情報.LastWriteTime
                                    File.SetAttributes(元ファイル, FileAttributes.Normal)
                                    My.Computer.FileSystem.DeleteFile(元ファイル)
                                Catch ex As Exception
                                    Logger書込(Messages.Mode0MoveError + 元ファイル)
                                    Logger書込(ex.Message)
                                End Try
                            End If

                        ' Mode 1 follows the mode 0 logic, using its own separator and
                        ' error-message constants.
                        Case 1
                            先ファイル = 先フォルダー + Messages.Mode1PathSeparator + My.Computer.FileSystem.GetName(元ファイル)
                            If My.Computer.FileSystem.FileExists(先ファイル) Then
                                元情報 = New FileInfo(元ファイル)
                                先情報 = New FileInfo(先ファイル)
                                If DateTime.Compare(先情報.LastWriteTime, 元情報.LastWriteTime) = 0 And 先情報.Length = 元情報.Length Then
                                    Try
                                        先情報.LastAccessTime = 元情報.LastAccessTime
                                        File.SetAttributes(元ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(元ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode1DeleteError + 元ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                Else
                                    先ファイル = CStr(ユニーク名称_取得(先ファイル))
                                    Try
                                        元情報 = New FileInfo(元ファイル)
                                        My.Computer.FileSystem.CopyFile(元ファイル, 先ファイル)
                                        先情報 = New FileInfo(先ファイル)
                                        先情報.LastAccessTime = 元情報.LastAccessTime
                                        先情報.LastWriteTime = 元情報.LastWriteTime
                                        File.SetAttributes(元ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(元ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode1MoveConflictError + 元ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                End If
                            Else
                                Try
                                    元情報 = New FileInfo(元ファイル)
                                    My.Computer.FileSystem.CopyFile(元ファイル, 先ファイル)
                                    先情報 = New FileInfo(先ファイル)
                                    先情報.LastAccessTime = 元情報.LastAccessTime
                                    先情報.LastWriteTime = 元情報.LastWriteTime
                                    File.SetAttributes(元ファイル, FileAttributes.Normal)
                                    My.Computer.FileSystem.DeleteFile(元ファイル)
                                Catch ex As Exception
                                    Logger書込(Messages.Mode1MoveError + 元ファイル)
                                    Logger書込(ex.Message)
                                End Try
                            End If

                        ' Mode 2 follows the mode 0 move and then checks whether the source folder
                        ' has been emptied of files.
                        Case 2
                            先ファイル = 先フォルダー + Messages.Mode2PathSeparator + My.Computer.FileSystem.GetName(元ファイル)
                            If My.Computer.FileSystem.FileExists(先ファイル) Then
                                元情報 = New FileInfo(元ファイル)
                                先情報 = New FileInfo(先ファイル)
                                If DateTime.Compare(先情報.LastWriteTime, 元情報.LastWriteTime) = 0 And 先情報.Length = 元情報.Length Then
                                    Try
                                        先情報.LastAccessTime = 元情報.LastAccessTime
                                        File.SetAttributes(元ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(元ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode2DeleteError + 元ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                Else
                                    先ファイル = CStr(ユニーク名称_取得(先ファイル))
                                    Try
                                        元情報 = New FileInfo(元ファイル)
                                        My.Computer.FileSystem.CopyFile(元ファイル, 先ファイル)
                                        先情報 = New FileInfo(先ファイル)
                                        先情報.LastAccessTime = 元情報.LastAccessTime
                                        先情報.LastWriteTime = 元情報.LastWriteTime
                                        File.SetAttributes(元ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(元ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode2MoveConflictError + 元ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                End If
                            Else
                                Try
                                    元情報 = New FileInfo(元ファイル)
                                    My.Computer.FileSystem.CopyFile(元ファイル, 先ファイル)
                                    先情報 = New FileInfo(先ファイル)
                                    先情報.LastAccessTime = 元情報.LastAccessTime
                                    先情報.LastWriteTime = 元情報.LastWriteTime
                                    File.SetAttributes(元ファイル, FileAttributes.Normal)
                                    My.Computer.FileSystem.DeleteFile(元ファイル)
                                Catch ex As Exception
                                    Logger書込(Messages.Mode2MoveError + 元ファイル)
                                    Logger書込(ex.Message)
                                End Try
                            End If
                            残りファイル = My.Computer.FileSystem.GetFiles(元フォルダー)
                            If 残りファイル.Count = 0 Then
                                削除ファイル = 先フォルダー + Messages.Mode2MarkerSeparator + BackupFolderName + Messages.Mode2MarkerExtension
                                If My.Computer.FileSystem.FileExists(削除ファイル) Then
                                    Try
                                        File.SetAttributes(削除ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(削除ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode2MarkerDeleteError + 削除ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                End If
                            End If

                        ' Mode 3 follows the mode 0 move and then handles a per-file marker.
                        Case 3
                            先ファイル = 先フォルダー + Messages.Mode3PathSeparator + My.Computer.FileSystem.GetName(元ファイル)
                            If My.Computer.FileSystem.FileExists(先ファイル) Then
                                元情報 = New FileInfo(元ファイル)
                                先情報 = New FileInfo(先ファイル)
                                If DateTime.Compare(先情報.LastWriteTime, 元情報.LastWriteTime) = 0 And 先情報.Length = 元情報.Length Then
                                    Try
                                        先情報.LastAccessTime = 元情報.LastAccessTime
                                        File.SetAttributes(元ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(元ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode3DeleteError + 元ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                Else
                                    先ファイル = CStr(ユニーク名称_取得(先ファイル))
                                    Try
                                        元情報 = New FileInfo(元ファイル)
                                        My.Computer.FileSystem.CopyFile(元ファイル, 先ファイル)
                                        先情報 = New FileInfo(先ファイル)
                                        先情報.LastAccessTime = 元情報.LastAccessTime
                                        先情報.LastWriteTime = 元情報.LastWriteTime
                                        File.SetAttributes(元ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(元ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode3MoveConflictError + 元ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                End If
                            Else
                                Try
                                    元情報 = New FileInfo(元ファイル)
                                    My.Computer.FileSystem.CopyFile(元ファイル, 先ファイル)
                                    先情報 = New FileInfo(先ファイル)
                                    先情報.LastAccessTime = 元情報.LastAccessTime
                                    先情報.LastWriteTime = 元情報.LastWriteTime
                                    File.SetAttributes(元ファイル, FileAttributes.Normal)
                                    My.Computer.FileSystem.DeleteFile(元ファイル)
                                Catch ex As Exception
                                    Logger書込(Messages.Mode3MoveError + 元ファイル)
                                    Logger書込(ex.Message)
                                End Try
                            End If
                            削除ファイル = 先フォルダー + Messages.Mode3MarkerSeparator + My.Computer.FileSystem.GetName(元ファイル) + Messages.Mode3MarkerExtension
                            ' Both FileExists calls run because And is used; when the source file
                            ' is still present, the marker is left for a later run.
                            If My.Computer.FileSystem.FileExists(削除ファイル) And Not My.Computer.FileSystem.FileExists(元ファイル) Then
                                Try
                                    File.SetAttributes(削除ファイル, FileAttributes.Normal)
                                    My.Computer.FileSystem.DeleteFile(削除ファイル)
                                Catch ex As Exception
                                    Logger書込(Messages.Mode3MarkerDeleteError + 削除ファイル)
                                    Logger書込(ex.Message)
                                End Try
                            End If

                        ' Mode 4 first removes a destination entry that is a reparse point, such
                        ' as a symbolic link. The source is then copied in as a real file rather
                        ' than compared with the link.
                        Case 4
                            先ファイル = 先フォルダー + Messages.Mode4PathSeparator + My.Computer.FileSystem.GetName(元ファイル)
                            ' AndAlso keeps GetAttributes from running on a path that does not
                            ' exist.
                            If My.Computer.FileSystem.FileExists(先ファイル) AndAlso (File.GetAttributes(先ファイル) And FileAttributes.ReparsePoint) = FileAttributes.ReparsePoint Then
                                Try
                                    File.SetAttributes(先ファイル, FileAttributes.Normal)
                                    My.Computer.FileSystem.DeleteFile(先ファイル)
                                Catch ex As Exception
                                    Logger書込(Messages.Mode4LinkDeleteError + 先ファイル)
                                    Logger書込(ex.Message)
                                End Try
                            End If
                            ' The destination is tested again after the reparse-point step. After
                            ' a successful delete, this takes the plain-copy branch. If the delete
                            ' failed, the link is still there and goes through the duplicate
                            ' comparison.
                            If My.Computer.FileSystem.FileExists(先ファイル) Then
                                元情報 = New FileInfo(元ファイル)
                                先情報 = New FileInfo(先ファイル)
                                If DateTime.Compare(先情報.LastWriteTime, 元情報.LastWriteTime) = 0 And 先情報.Length = 元情報.Length Then
                                    Try
                                        先情報.LastAccessTime = 元情報.LastAccessTime
                                        File.SetAttributes(元ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(元ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode4DeleteError + 元ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                Else
                                    先ファイル = CStr(ユニーク名称_取得(先ファイル))
                                    Try
                                        元情報 = New FileInfo(元ファイル)
                                        My.Computer.FileSystem.CopyFile(元ファイル, 先ファイル)
                                        先情報 = New FileInfo(先ファイル)
                                        先情報.LastAccessTime = 元情報.LastAccessTime
                                        先情報.LastWriteTime = 元情報.LastWriteTime
                                        File.SetAttributes(元ファイル, FileAttributes.Normal)
                                        My.Computer.FileSystem.DeleteFile(元ファイル)
                                    Catch ex As Exception
                                        Logger書込(Messages.Mode4MoveConflictError + 元ファイル)
                                        Logger書込(ex.Message)
                                    End Try
                                End If
                            Else
                                Try
                                    元情報 = New FileInfo(元ファイル)
                                    My.Computer.FileSystem.CopyFile(元ファイル, 先ファイル)
                                    先情報 = New FileInfo(先ファイル)
                                    先情報.LastAccessTime = 元情報.LastAccessTime
                                    先情報.LastWriteTime = 元情報.LastWriteTime
                                    File.SetAttributes(元ファイル, FileAttributes.Normal)
                                    My.Computer.FileSystem.DeleteFile(元ファイル)
                                Catch ex As Exception
                                    Logger書込(Messages.Mode4MoveError + 元ファイル)
                                    Logger書込(ex.Message)
                                End Try
                            End If
                    End Select
                Next
            End If
        Else
            ' Only the file moves are skipped; subfolder recursion and empty-folder deletion below
            ' still run for this folder.
            CurrentFolder = Messages.SkippedFolder
        End If

        フォルダー取得済 = False
        ' Subfolders are listed after the file loop and before any recursion.
        Try
            フォルダー一覧 = My.Computer.FileSystem.GetDirectories(元フォルダー)
            フォルダー取得済 = True
        Catch ex As PathTooLongException
            フォルダー取得済 = False
        Catch ex As Exception
            フォルダー取得済 = False
        End Try

        If フォルダー取得済.Equals(True) Then
            For Each サブフォルダー In フォルダー一覧
                ' The destination path grows by the subfolder's name at each level, so the
                ' destination tree mirrors the source tree.
                Logger部_実行(サブフォルダー, 先フォルダー + Messages.SubfolderSeparator + My.Computer.FileSystem.GetName(サブフォルダー))
            Next
        End If

        フォルダー取得済 = False
        ' Both lists are read again because the file loop deleted files and the recursion may have
        ' removed subfolders since the first listing.
        Try
            フォルダー一覧 = My.Computer.FileSystem.GetDirectories(元フォルダー)
            フォルダー取得済 = True
        Catch ex As PathTooLongException
            フォルダー取得済 = False
        Catch ex As Exception
            フォルダー取得済 = False
        End Try

        Try
            ファイル一覧 = My.Computer.FileSystem.GetFiles(元フォルダー)
            ファイル取得済 = True
        Catch ex As PathTooLongException
            ファイル取得済 = False
        Catch ex As Exception
            ファイル取得済 = False
        End Try

        ' Deletion needs both listings to have succeeded and both to be empty. AndAlso keeps Count
        ' from being read on a list left Nothing by a failed listing. This applies to out-of-scope
        ' folders and to each top-level source folder as well.
        If (ファイル取得済.Equals(True) And フォルダー取得済.Equals(True)) AndAlso (ファイル一覧.Count = 0 And フォルダー一覧.Count = 0) Then
            Try
                ' ThrowIfDirectoryNonEmpty makes the call fail if something appeared after the
                ' check; any failure here is ignored and not logged.
                My.Computer.FileSystem.DeleteDirectory(元フォルダー, FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
