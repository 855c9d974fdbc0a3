' Moves archived files from an old archive root to a new one, folder by folder, and then points
' the scheduled job at the new location. startjob picks a resource set by culture and opens an
' HTML log. For each index it pairs archivefolders with livefolders and calls new_folder with the
' archive path rewritten to the new root; new_folder then recurses into subfolders. Depending on
' migratetype, a move can also replace a folder shortcut, a per-file .lnk shortcut or a symbolic
' link in the matching live folder. errorcount, run and the log writer are shared across the whole
' recursion, and once errorcount reaches maxerrors, run turns False, which stops further folders
' and skips the job update.
Imports Microsoft.Win32
Imports System.ServiceProcess
Imports System.IO
Imports System.Data.OleDb
Imports System.Text
Imports Shell32
Imports WIN32IO = Delimon.Win32.IO
Imports System.Globalization
Imports System.Reflection.Assembly
Imports System.Resources


''' <summary>
''' Holds the migration settings the caller fills in before startjob. The public fields status and
''' currentitem are updated as the migration proceeds.
''' </summary>
Public Class MigrateClass

    ''' <summary>
    ''' The form whose dataset, table adapter and buttons startjob uses at the end, so it must be
    ''' set before startjob runs.
    ''' </summary>
    Public openedby As Form1
    Public jobname As String = ""
    Public status As String = "Idle"
    Public currentitem As String = "None"
    ''' <summary>
    ''' Parallel arrays: the elements at the same index in each are handed together to new_folder,
    ''' so livefolders needs at least as many elements as archivefolders.
    ''' </summary>
    Public archivefolders, livefolders As Array

    ''' <summary>
    ''' Selects the per-file branch in new_folder. 0 and 1 move the file only. 2 also rebuilds a
    ''' folder shortcut once the source folder is empty. 3 adds a per-file .lnk, and 4 adds a
    ''' symbolic link. For any other value no files move, but subfolders are still walked.
    ''' </summary>
    Public migratetype As Integer
    ''' <summary>
    ''' Both roots are lowercased before the replace in startjob. With old "D:\Arc", new "E:\Arc2"
    ''' and folder "D:\Arc\Sales", the result is "e:\arc2\sales", so the whole new path comes out in
    ''' lowercase.
    ''' </summary>
    Public newarchiveroot As String = ""
    Public oldarchiveroot As String = ""

    ''' <summary>
    ''' Base name of the folder shortcut rebuilt in migratetype 2, found in the live folder as
    ''' archivetext &amp; ".lnk".
    ''' </summary>
    Public archivetext As String = ""
    Public instloc As String = ""
    Public logfile As String = ""
    Private writestream As StreamWriter
    ''' <summary>
    ''' Error threshold: as soon as errorcount reaches this value, run is cleared.
    ''' </summary>
    Public maxerrors As Integer = 30
    ''' <summary>
    ''' Counts failures across every folder of the job. A PathTooLongException while moving a file
    ''' is logged only as a warning and not counted, but the same exception while listing a folder
    ''' is counted.
    ''' </summary>
    Private errorcount = 0
    ''' <summary>
    ''' Cleared once the error limit is hit. It is checked before each batch of files and each
    ''' subfolder, and it decides whether the job row gets updated.
    ''' </summary>
    Private run As Boolean = True
#Region "Resource manager"
    Private resmgr As ResourceManager
#End Region
    ''' <summary>
    ''' Win32 symbolic link creation. create_symboliclink passes flags 0, which makes a file link
    ''' rather than a directory link. SetLastError lets the failure code be read back through
    ''' Marshal.GetLastWin32Error.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("kernel32.dll",
    CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)>
    Private Shared Function CreateSymbolicLink(ByVal lpSymlinkFileName As String, ByVal lpTargetFileName As String, ByVal dwFlags As Int32) As Boolean
    End Function
    ''' <summary>
    ''' Runs the whole migration synchronously. It picks resources, reads the install path, logs,
    ''' walks every folder pair, saves the job row, reports, and finally updates the form's buttons.
    ''' </summary>
    Sub startjob()
        ' The culture name is compared exactly. "zh-CHT" selects the Hant resources, the other
        ' listed Chinese names select Hans, and every other culture falls back to en-GB.
        Dim culturename As String = CultureInfo.CurrentCulture.ToString()
        ''........ section that handles the dll selection
        If (culturename.Equals("zh-CHT")) Then
            resmgr = New ResourceManager("DBInstall.Resource_zh-Hant", GetExecutingAssembly())
        ElseIf (culturename.Equals("zh-CHS")) Then
            resmgr = New ResourceManager("DBInstall.Resource_zh-Hans", GetExecutingAssembly())
        ElseIf (culturename.Equals("zh-TW")) Then
            resmgr = New ResourceManager("DBInstall.Resource_zh-Hans", GetExecutingAssembly())
        ElseIf (culturename.Equals("zh-ST")) Then
            resmgr = New ResourceManager("DBInstall.Resource_zh-Hans", GetExecutingAssembly())
        ElseIf (culturename.Equals("zh-MO")) Then
            resmgr = New ResourceManager("DBInstall.Resource_zh-Hans", GetExecutingAssembly())
        ElseIf (culturename.Equals("zh-HK")) Then
            resmgr = New ResourceManager("DBInstall.Resource_zh-Hans", GetExecutingAssembly())
        ElseIf (culturename.Equals("zh-CN")) Then
            resmgr = New ResourceManager("DBInstall.Resource_zh-Hans", GetExecutingAssembly())
        Else
            resmgr = New ResourceManager("DBInstall.Resource_en-GB", GetExecutingAssembly())
        End If
        ''................... End of dll Selection.
        instloc = If(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "INSTLOC", "C:\Program Files\LansaVik\Archive Manager v3"), "C:\Program Files\LansaVik\Archive Manager v3")
        ' The log is written as HTML, with "<br>" line breaks, and startlog overwrites it on every
        ' run.
        logfile = instloc & "\Migratelog.html"
        status = resmgr.GetString("String9")
        ' startlog must run before any writelog call, because it creates the writestream that
        ' writelog and endlog use.
        startlog()
        Try
        Dim i As Integer = 0
        ' Collects each rewritten folder path with a leading ";". Two folders give ";a;b", and
        ' Remove(0, 1) later strips the first separator to store "a;b".
        Dim dnewA1 As String = ""
        While (i < archivefolders.Length)
            ' The replace works on lowercased text, so every occurrence of the old root text in
            ' the path is replaced, not only the leading one.
            dnewA1 = dnewA1 & ";" & archivefolders(i).ToString.ToLower.Replace(oldarchiveroot.ToLower, newarchiveroot.ToLower)
            new_folder(archivefolders(i), livefolders(i), archivefolders(i).ToString.ToLower.Replace(oldarchiveroot.ToLower, newarchiveroot.ToLower))
            i = i + 1
        End While
        ' if normal mode then update the job destinations for the migrated archive.
        If run.Equals(True) Then
            Dim job As DataRow
            job = openedby.AMDBv3DataSet.JOBS_SCHEDULED.Rows.Find(jobname)
            job("Job_ArchiveLocation") = newarchiveroot
            job("Job_Destinations") = dnewA1.Remove(0, 1)
            job.EndEdit()
            openedby.JOBS_SCHEDULEDTableAdapter.Update(openedby.AMDBv3DataSet.JOBS_SCHEDULED)
        End If
        ' Shows one summary message box chosen from run and errorcount. The caption and text come
        ' from the selected resource set.
        If run.Equals(False) Then
            MessageBox.Show(resmgr.GetString("String10"), resmgr.GetString("String11"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf (run.Equals(False) And errorcount > 0) Then
            MessageBox.Show(resmgr.GetString("String12"), resmgr.GetString("String13"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf (run.Equals(False) And errorcount = 0) Then
            MessageBox.Show(resmgr.GetString("String14"), resmgr.GetString("String15"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf (run.Equals(True) And errorcount = 0) Then
            MessageBox.Show(resmgr.GetString("String16"), resmgr.GetString("String17"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf (run.Equals(True) And errorcount > 0) Then
            MessageBox.Show(resmgr.GetString("String18"), resmgr.GetString("String19"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Finally
        endlog()
        End Try
        ' Once the log is closed, the progress fields take their final texts, the form's close
        ' button is disabled and its return button enabled.
        status = resmgr.GetString("String20")
        currentitem = resmgr.GetString("String21")
        openedby.btn_close.Enabled = False
        openedby.btn_return.Enabled = True
    End Sub
    ''' <summary>
    ''' Returns filepath unchanged when no file exists there. Otherwise it puts "(n)" before the
    ''' extension, counting n up from 1 until a free name is found. If "C:\a\doc.txt" and
    ''' "C:\a\doc(1).txt" exist, the result is "C:\a\doc(2).txt". Only files are checked, not
    ''' folders.
    ''' </summary>
    Private Function alternate_name(ByVal filepath As String)
        Dim newfilename As String = ""
        Dim index As Integer = 0
        Dim ext As String = ""
        Dim folderpath As String = Path.GetDirectoryName(filepath)
        Dim ind As Integer = 1
        Dim filename As String = ""
        ' this function checks if a file exists and provides the first alternate name that is available.
        ' get the file name
        If File.Exists(filepath) Then 'check whether a file with the same name exists
            filename = Path.GetFileName(filepath) 'get the filename without path
            index = filename.LastIndexOf(".") 'find the first dot from the right
            ' A name without a dot, or with its only dot first (".config"), is treated as having
            ' no extension, so ".config" becomes ".config(1)".
            If Not (index.Equals(-1)) And Not (index.Equals(0)) Then
                ' if the file doesn't contain an extension, then proceed without an extension.
                ext = filename.Remove(0, index) 'get the file extention including dot
                filename = filename.Remove(index, filename.Length - index) 'remove extention
                newfilename = folderpath & "\" & filename & "(" & ind & ")" & ext
                While File.Exists(newfilename)
                    ind = ind + 1
                    newfilename = folderpath & "\" & filename & "(" & ind & ")" & ext 'recreate filename
                End While
            Else
                newfilename = folderpath & "\" & filename & "(" & ind & ")" 'recreate filename
                While File.Exists(newfilename)
                    ind = ind + 1
                    newfilename = folderpath & "\" & filename & "(" & ind & ")" 'recreate filename
                End While
            End If
        Else
            newfilename = filepath
        End If
        Return newfilename
    End Function
    ''' <summary>
    ''' Creates the shared writer. If that fails, the error goes to the Windows Application event
    ''' log under source "Archive Manager" with id 1051. writestream then stays Nothing, so later
    ''' writelog calls also land in the event log.
    ''' </summary>
    Private Sub startlog()
        Try
            writestream = New StreamWriter(logfile, False)
            writestream.WriteLine("Starting Migration Process:" & jobname)
            writestream.Flush()
            writestream.WriteLine("Start Time:" & DateTime.Now.ToString & "<br>")
            writestream.Flush()
        Catch ex As Exception
            EventLog.WriteEntry("Archive Manager", "Migrate Utility - Error initiating logfile. " & ex.Message, EventLogEntryType.Error, 1051)
        End Try
    End Sub
    ''' <summary>
    ''' Flushes after each line, so the log file stays readable while a long migration is still
    ''' running.
    ''' </summary>
    Private Sub writelog(ByVal Text As String)
        Try
            writestream.WriteLine(Text & "<br>")
            writestream.Flush()
        Catch ex As Exception
            EventLog.WriteEntry("Archive Manager", "Migrate Utility - Error writing to logfile. " & ex.Message, EventLogEntryType.Error, 1051)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the closing line and closes the writer. Any writelog call after this fails and goes
    ''' to the event log instead.
    ''' </summary>
    Private Sub endlog()
        Try
            writestream.WriteLine("Job Complete:" & DateTime.Now.ToString & "<br>")
            writestream.Flush()
            writestream.Close()
        Catch ex As Exception
            EventLog.WriteEntry("Archive Manager", "Migrate Utility - Error writing to logfile. " & ex.Message, EventLogEntryType.Error, 1051)
        End Try
    End Sub
    ''' <summary>
    ''' Builds a .lnk through the Shell. Missing parent folders are created first. An empty file is
    ''' written under the shortcut name so the Shell folder can list it as an item. GetLink on that
    ''' item is then filled in and saved over the placeholder.
    ''' </summary>
    Private Sub create_shortcut(ByVal shortcut As String, ByVal target As String)
        If Not (WIN32IO.Directory.Exists(WIN32IO.Path.GetDirectoryName(shortcut))) Then
            Create_Folder_StepByStep(WIN32IO.Path.GetDirectoryName(shortcut))
        End If
        Dim shortcutFile As Shell32.Folder
        Dim FileItem As Shell32.FolderItem
        Dim sh As Shell32.ShellLinkObject
        ' Shell.Application is created late bound from its ProgID, so NameSpace is resolved at run
        ' time on the Object.
        Dim shellAppType As Type = Type.GetTypeFromProgID("Shell.Application")
        Dim shellObj As Object = Activator.CreateInstance(shellAppType)
        If Not File.Exists(shortcut) Then File.WriteAllBytes(shortcut, New Byte() {})
        shortcutFile = shellObj.NameSpace(WIN32IO.Path.GetDirectoryName(shortcut))
        FileItem = shortcutFile.Items().Item(WIN32IO.Path.GetFileName(shortcut))
        sh = FileItem.GetLink
        sh.Path = target
        sh.Description = "Archived By Archive Manager"
        sh.Arguments = ""
        ' The working directory is the target's parent. For the folder shortcut of migratetype 2
        ' this is the parent of the new archive folder.
        sh.WorkingDirectory = WIN32IO.Path.GetDirectoryName(target)
        sh.Save(shortcut)
    End Sub
    ''' <summary>
    ''' Walks upward from Dest, collecting each missing folder, then creates them from the top down.
    ''' With Dest "E:\a\b\c" and only "E:\a" present, the list is [c, b], and b is created before c.
    ''' It returns False and logs on failure, without touching errorcount.
    ''' </summary>
    Private Function Create_Folder_StepByStep(ByVal Dest As String)
        Dim creation As Boolean = True
        Dim al As New ArrayList
        ' check whether a particular directory exists
        ' if it doesn't exist, then go up 1 level. Fetch the parent directory.
        ' once all directories not existing are fetched, run a for task to starting with the very first parent, create the subfolder
        Dim di As String = Dest
        Do While WIN32IO.Directory.Exists(di) = False
            ' Fetch all the directories that do not exist.
            al.Add(di)
            di = WIN32IO.Path.GetDirectoryName(di)
        Loop
        Dim count As Integer = al.Count - 1
        Try
            While count >= 0
                WIN32IO.Directory.CreateDirectory(CStr(al((count))))
                count = count - 1
            End While
        Catch ex As Exception
            creation = False
            writelog("ERROR - Cannot create directory - " & Dest & " . " & ex.Message)
        End Try
        Create_Folder_StepByStep = creation
    End Function
    ''' <summary>
    ''' Returns the target of a shortcut file through Shell32 ParseName and GetLink. It returns ""
    ''' when the folder cannot be opened or the item is not found. If reading the link throws, it
    ''' also returns "", increments errorcount and logs the message.
    ''' </summary>
    Public Function GetTargetPath(ByVal FileName As String)
        Dim p As String = ""
        Dim sFolder As String = System.IO.Path.GetDirectoryName(FileName)
        Dim sFileName As String = System.IO.Path.GetFileName(FileName)

        Dim sa As New Shell32.Shell
        Dim f As Shell32.Folder

        f = sa.NameSpace(sFolder)
        If f Is Nothing Then
        Else
            Try
                Dim fi As FolderItem = f.ParseName(sFileName)
                If fi IsNot Nothing Then
                    Dim lnk As ShellLinkObject = CType(fi.GetLink, ShellLinkObject)
                    p = lnk.Path
                End If
            Catch ex As Exception
                p = ""
                errorcount = errorcount + 1
                writelog("Error encountered validating " & FileName & ". Message = " & ex.Message)
            End Try
        End If
        Return p
    End Function
    ''' <summary>
    ''' Turns a failed CreateSymbolicLink into a Win32Exception carrying the system error code. The
    ''' catch in new_folder then logs it and counts it, for example when the process lacks the
    ''' privilege to create symbolic links.
    ''' </summary>
    Private Sub create_symboliclink(ByVal shortcut As String, ByVal target As String)
        If Not CreateSymbolicLink(shortcut, target, 0) Then
            Throw New System.ComponentModel.Win32Exception(System.Runtime.InteropServices.Marshal.GetLastWin32Error())
        End If
    End Sub
    ''' <summary>
    ''' Handles one folder level. First it moves this folder's files according to migratetype. Then
    ''' it recurses into each subfolder with the live and new archive paths extended by the
    ''' subfolder name. Last, it deletes the source folder if nothing is left in it.
    ''' </summary>
    Private Sub new_folder(ByVal archivefolder As String, ByVal livefolder As String, ByVal newarchivefolder As String)
        Dim runnext As Boolean = False
        Dim archivefiles(), archivefolders() As String
        currentitem = archivefolder
        Dim newFile As String = ""
        Dim newarchivefolderexists, liveFolderexists As Boolean
        newarchivefolderexists = False
        Dim archivefolderexists As Boolean
        Dim newshortcut As String = ""
        Dim foundtarget As String
        Dim deletionresult As Boolean = True
        Dim target As String = ""
        Dim checktarget, filemoved As Boolean
        Dim remainingfiles() As String
        liveFolderexists = True
        filemoved = True
        foundtarget = ""
        checktarget = True
        'Get a listing of all files Which needs to be migrated from this folder.
        '--------------------------------------------------------
        Try
            ' If this listing fails, the file step is skipped, but subfolders are still attempted
            ' below.
            archivefiles = Directory.GetFiles(archivefolder)
            runnext = True
        Catch ex As System.IO.PathTooLongException
            runnext = False
            errorcount = errorcount + 1
        Catch ex As Exception
            runnext = False
            errorcount = errorcount + 1
            writelog(ex.Message)
            If errorcount >= maxerrors Then
                run = False
            End If
        End Try
        If runnext.Equals(True) AndAlso run.Equals(True) Then

            ' The per-file flags are reset at the start of each file, so one file's failed
            ' shortcut step does not block the next file.
            For Each archivefile As String In archivefiles
                deletionresult = True
                liveFolderexists = True
                checktarget = True
                Select Case migratetype
                    Case 0
                        ' Only the folder changes; the file keeps its name. If a file of that name
                        ' already exists in the destination, File.Move throws, the error is
                        ' counted and the source file stays where it was.
                        newFile = newarchivefolder & "\" & Path.GetFileName(archivefile)
                        Try
                            If Not (Directory.Exists(Path.GetDirectoryName(newFile))) Then
                                Directory.CreateDirectory(Path.GetDirectoryName(newFile))
                            End If
                            File.Move(archivefile, newFile)
                        Catch ex As System.IO.PathTooLongException
                            writelog("Warning - " & archivefile)
                            writelog(ex.Message)
                        Catch ex As Exception
                            errorcount = errorcount + 1
                            writelog("Error - " & archivefile)
                            writelog(ex.Message)
                            If errorcount >= maxerrors Then
                                run = False
                            End If
                        End Try
                    Case 1
                        newFile = newarchivefolder & "\" & Path.GetFileName(archivefile)
                        Try
                            If Not (Directory.Exists(Path.GetDirectoryName(newFile))) Then
                                Directory.CreateDirectory(Path.GetDirectoryName(newFile))
                            End If
                            File.Move(archivefile, newFile)
                        Catch ex As System.IO.PathTooLongException
                            writelog("Warning - " & archivefile)
                            writelog(ex.Message)
                        Catch ex As Exception
                            errorcount = errorcount + 1
                            writelog("Error - " & archivefile)
                            writelog(ex.Message)
                            If errorcount >= maxerrors Then
                                run = False
                            End If
                        End Try
                    Case 2
                        newFile = newarchivefolder & "\" & Path.GetFileName(archivefile)
                        Try
                            If Not (Directory.Exists(Path.GetDirectoryName(newFile))) Then
                                Directory.CreateDirectory(Path.GetDirectoryName(newFile))
                            End If
                            File.Move(archivefile, newFile)
                        Catch ex As System.IO.PathTooLongException
                            writelog("Warning - " & archivefile)
                            writelog(ex.Message)
                        Catch ex As Exception
                            errorcount = errorcount + 1
                            writelog("Error - " & archivefile)
                            writelog(ex.Message)
                            If errorcount >= maxerrors Then
                                run = False
                            End If
                        End Try

                        ' check if the archive folder is empty. 
                        ' delete the hyperlink
                        remainingfiles = Directory.GetFiles(archivefolder)
                        If remainingfiles.Length = 0 Then
                            newshortcut = livefolder & "\" & archivetext & ".lnk"
                            Try
                                ' Clearing the attributes lets a read-only or hidden shortcut be
                                ' deleted. File.Delete does not throw when the file is already
                                ' absent.
                                File.SetAttributes(newshortcut, FileAttributes.Normal)
                                File.Delete(newshortcut)
                                create_shortcut(newshortcut, newarchivefolder)
                            Catch ex As System.IO.PathTooLongException
                                writelog("Warning - " & archivefile)
                                writelog(ex.Message)
                            Catch ex As Exception
                                errorcount = errorcount + 1
                                writelog("Error - " & archivefile)
                                writelog(ex.Message)
                                If errorcount >= maxerrors Then
                                    run = False
                                End If
                            End Try
                        End If
                    Case 3
                        newFile = newarchivefolder & "\" & Path.GetFileName(archivefile)
                        Try
                            If Not (Directory.Exists(Path.GetDirectoryName(newFile))) Then
                                Directory.CreateDirectory(Path.GetDirectoryName(newFile))
                            End If
                            File.Move(archivefile, newFile)
                            filemoved = True
                        Catch ex As System.IO.PathTooLongException
                            writelog("Warning - " & archivefile)
                            writelog(ex.Message)
                        Catch ex As Exception
                            errorcount = errorcount + 1
                            filemoved = False
                            writelog("Error - " & archivefile)
                            writelog(ex.Message)
                            If errorcount >= maxerrors Then
                                run = False
                            End If
                        End Try
                        ' Shortcut work happens only when the moved file is present at newFile.
                        If (filemoved.Equals(True) And File.Exists(newFile)) Then
                            ' Check if the shortcut exists.
                            ' if shortcut exists, delete and create it.
                            ' if shortcut doesn't exist, create it.
                            newshortcut = livefolder & "\" & Path.GetFileName(archivefile) & ".lnk"
                            If File.Exists(newshortcut) Then
                                Try
                                    File.SetAttributes(newshortcut, FileAttributes.Normal)
                                    File.Delete(newshortcut)
                                    deletionresult = True
                                Catch ex As System.IO.PathTooLongException
                                    writelog("Warning - " & archivefile)
                                    writelog(ex.Message)
                                Catch ex As Exception
                                    errorcount = errorcount + 1
                                    deletionresult = False
                                    writelog("Error deleting shortcut - " & newshortcut)
                                    writelog(ex.Message)
                                    If errorcount >= maxerrors Then
                                        run = False
                                    End If
                                End Try
                            Else
                                deletionresult = True
                            End If
                            ' A new shortcut is written only when the old one was removed or never
                            ' existed, so a shortcut that could not be deleted is left untouched.
                            If deletionresult.Equals(True) And Not (File.Exists(newshortcut)) Then
                                Try
                                    create_shortcut(newshortcut, newFile)
                                Catch ex As System.IO.PathTooLongException
                                    writelog("Warning - " & archivefile)
                                    writelog(ex.Message)
                                Catch ex As Exception
                                    errorcount = errorcount + 1
                                    liveFolderexists = False
                                    writelog("Error creating shortcut - " & newshortcut)
                                    writelog(ex.Message)
                                    If errorcount >= maxerrors Then
                                        run = False
                                    End If
                                End Try
                            End If
                            ' validate the newly created shortcut is present and intact.
                            If liveFolderexists.Equals(True) And deletionresult.Equals(True) And File.Exists(newshortcut) Then
                                Try
                                    If GetTargetPath(newshortcut).ToString.ToLower.Trim.Equals(newFile.ToLower.ToLower.Trim) Then
                                        checktarget = True
                                    Else
                                        checktarget = False
                                    End If
                                Catch ex As System.IO.PathTooLongException
                                    writelog("Warning - " & archivefile)
                                    writelog(ex.Message)
                                Catch ex As Exception
                                    errorcount = errorcount + 1
                                    checktarget = False
                                    writelog("Error validating shortcut - " & newshortcut)
                                    writelog(ex.Message)
                                    If errorcount >= maxerrors Then
                                        run = False
                                    End If
                                End Try
                            End If
                        End If
                    Case 4
                        newFile = newarchivefolder & "\" & Path.GetFileName(archivefile)
                        ' In this mode the live-folder entry has the bare file name with no
                        ' ".lnk", because it becomes a symbolic link.
                        newshortcut = livefolder & "\" & Path.GetFileName(archivefile)
                        If File.Exists(newshortcut) Then
                            ' An existing entry is removed only if it is a reparse point, such as
                            ' an earlier symbolic link. A regular file of the same name stays, and
                            ' creating the link then fails with a logged error after the file has
                            ' already moved.
                            If (File.GetAttributes(newshortcut) And FileAttributes.ReparsePoint) = FileAttributes.ReparsePoint Then
                                ' check whether shortcut file exists.. if it exists, delete the file.
                                Try
                                    File.SetAttributes(newshortcut, FileAttributes.Normal)
                                    File.Delete(newshortcut)
                                Catch ex As System.IO.PathTooLongException
                                    writelog("Warning - " & archivefile)
                                    writelog(ex.Message)
                                Catch ex As Exception
                                    errorcount = errorcount + 1
                                    writelog("Error - " & newshortcut)
                                    writelog(ex.Message)
                                    If errorcount >= maxerrors Then
                                        run = False
                                    End If
                                End Try
                            End If
                        End If
                        Try
                            If Not (Directory.Exists(Path.GetDirectoryName(newFile))) Then
                                Directory.CreateDirectory(Path.GetDirectoryName(newFile))
                            End If
                            ' The link is made only after a successful move; if the move throws,
                            ' no link is created.
                            File.Move(archivefile, newFile)
                            create_symboliclink(newshortcut, newFile)
                        Catch ex As System.IO.PathTooLongException
                            writelog("Warning - " & archivefile)
                            writelog(ex.Message)
                        Catch ex As Exception
                            errorcount = errorcount + 1
                            writelog("Error - " & archivefile)
                            writelog(ex.Message)
                            If errorcount >= maxerrors Then
                                run = False
                            End If
                        End Try
                End Select
            Next
        End If
        ' ------------- section that takes care of deleting archive folder that link to empty live folders.
        archivefolderexists = False
        Try
            archivefolders = Directory.GetDirectories(archivefolder)
            archivefolderexists = True
        Catch ex As System.IO.PathTooLongException
            archivefolderexists = False
            errorcount = errorcount + 1
        Catch ex As Exception
            archivefolderexists = False
            errorcount = errorcount + 1
            writelog(ex.Message)
            If errorcount >= maxerrors Then
                run = False
            End If
        End Try
        If archivefolderexists.Equals(True) And run.Equals(True) Then
            ' run is checked before each subfolder, so hitting the limit deep in one branch stops
            ' the remaining siblings as well.
            For Each fold As String In archivefolders
                If run.Equals(True) Then
                    ' The subfolder name is appended to both target paths. Subfolder "2023" of
                    ' live "L:\x" and new archive "e:\arc2\x" gives "L:\x\2023" and
                    ' "e:\arc2\x\2023".
                    new_folder(fold, livefolder & "\" & Path.GetFileName(fold), newarchivefolder & "\" & Path.GetFileName(fold))
                End If
            Next
        End If

        ' split process that validates whether the archive folders gets empty.
        ' if a archive folders gets empty, delete it.

        If run.Equals(True) Then
            archivefolderexists = False
            Try
                archivefolders = Directory.GetDirectories(archivefolder)
                archivefolderexists = True
            Catch ex As System.IO.PathTooLongException
                archivefolderexists = False
            Catch ex As Exception
                archivefolderexists = False
            End Try
            Try
                archivefiles = Directory.GetFiles(archivefolder)
                runnext = True
            Catch ex As System.IO.PathTooLongException
                runnext = False
            Catch ex As Exception
                runnext = False
            End Try
            If runnext.Equals(True) And archivefolderexists.Equals(True) Then
                ' The folder is deleted only when it has no files and no subfolders left, so files
                ' that failed to move keep their folder. A delete failure is silently ignored.
                If archivefiles.Length = 0 And archivefolders.Length = 0 Then
                    Try
                        Directory.Delete(archivefolder, True)
                    Catch ex As Exception

                    End Try

                End If
            End If
        End If
    End Sub
End Class
