''' <summary>
''' Start of the return utility: ReturnUtility.exe JOBNAME [ROOTFOLDER]. Reads the job's row from
''' JOBS_SCHEDULED and moves the files in its archive folders (Job_Destinations) back to the
''' folders they came from (Job_Sources), removing the links the archive method left there.
''' ROOTFOLDER limits the return to archive folders under it.
''' </summary>
Public Module ReturnUtilityMain
    Public Function Main(ByVal args() As String) As Integer
        If args.Length = 0 Then
            Console.WriteLine("Usage: ReturnUtility JOBNAME [ROOTFOLDER]")
            Return 1
        End If
        Dim data As New AMDBv3DataSet
        Using adapter As New SqlDataAdapter("SELECT * FROM JOBS_SCHEDULED WHERE Job_Name = @Job_Name", My.Settings.AMDBv3ConnectionString)
            adapter.SelectCommand.Parameters.AddWithValue("@Job_Name", args(0))
            adapter.Fill(data.JOBS_SCHEDULED)
        End Using
        Dim job As AMDBv3DataSet.JOBS_SCHEDULEDRow = data.JOBS_SCHEDULED.FindByJob_Name(args(0))

        Dim synchronizer As New DirectorySynchronizer
        synchronizer.LogTitle = job.Job_Name
        synchronizer.SourceFiles = job.Job_Destinations.Split(";"c)
        synchronizer.DestinationFiles = job.Job_Sources.Split(";"c)
        synchronizer.ConflictMode = job.Control_MigrateType
        synchronizer.BackupFolderName = job.Control_Archivetext
        If args.Length > 1 Then synchronizer.RootFolder = args(1)
        synchronizer.Run()
        Console.WriteLine(synchronizer.Status)
        Return 0
    End Function
End Module
