Imports System.IO
Imports MigrateUtility.AMDBv3DataSetTableAdapters
Imports AM_Reporting.AMDBv3ReportingDataSetTableAdapters

''' <summary>
''' One test a job, through the parts' own classes, against the SQL Server stand-in on 127.0.0.1:1433.
''' </summary>
<TestFixture>
Public Class PartsTests
    Const Database As String = "Data Source=127.0.0.1,1433;Initial Catalog=AMDBv3;User ID=sa;Password=sa"

    Shared Function TempFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ' Writes the job through the typed JOBS_SCHEDULED adapter, as the admin program and the migrate utility do.
    Shared Sub AddJob(name As String, sources As String, destinations As String, location As String, migrateType As Integer)
        Dim adapter As New JOBS_SCHEDULEDTableAdapter
        adapter.Insert(name, sources, destinations, location, 0, 0, 1, True, migrateType, False, 0, "Archive", 0, Date.Now,
                       Nothing, Nothing, Nothing, Nothing, False, Nothing, 0, False, False, 0, Nothing)
    End Sub

    <Test>
    Public Sub ReturnUtilityBringsArchivedFilesBackToTheirSourceFolder()
        Dim install = TempFolder(), live = TempFolder(), archive = TempFolder()
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "INSTLOC", install)
        File.WriteAllText(Path.Combine(archive, "a.txt"), "a")
        Dim job = "ReturnJob" & Path.GetFileName(live)
        AddJob(job, live, archive, archive, 3)

        Assert.AreEqual(0, ReturnUtility.ReturnUtilityMain.Main({job}))
        Assert.IsTrue(File.Exists(Path.Combine(live, "a.txt")))
        Assert.IsFalse(File.Exists(Path.Combine(archive, "a.txt")))
        Assert.AreEqual(1, ReturnUtility.ReturnUtilityMain.Main({}))
    End Sub

    <Test>
    Public Sub JobWrittenThroughOneAdapterIsReadThroughAnother()
        Dim job = "AdapterJob" & Path.GetRandomFileName()
        AddJob(job, "\\src", "\\dst", "\\loc", 1)
        Dim data As New ReturnUtility.AMDBv3DataSet
        Using adapter As New SqlDataAdapter("SELECT * FROM JOBS_SCHEDULED WHERE Job_Name = @Job_Name", Database)
            adapter.SelectCommand.Parameters.AddWithValue("@Job_Name", job)
            adapter.Fill(data.JOBS_SCHEDULED)
        End Using
        Dim row = data.JOBS_SCHEDULED.FindByJob_Name(job)
        Assert.AreEqual("\\dst", row.Job_Destinations)
        Assert.AreEqual(1, row.Control_MigrateType)
    End Sub

    <Test>
    Public Sub ReportingAdapterReadsTheArchivedFiles()
        Dim adapter As New _FILESTableAdapter
        Dim name = Path.GetRandomFileName()
        adapter.Insert(7, name, "\\archive\" & name, 1234, "doc")
        Dim files = adapter.GetData()
        Dim found = files.Select("_FILENAME = '" & name & "'")
        Assert.AreEqual(1, found.Length)
        Assert.AreEqual(1234L, CLng(found(0)("_SIZE")))
    End Sub

End Class
