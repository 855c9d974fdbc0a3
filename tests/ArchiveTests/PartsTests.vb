Imports System.IO
Imports MigrateUtility.AMDBv3DataSetTableAdapters
Imports AM_Reporting.AMDBv3ReportingDataSetTableAdapters

''' <summary>
''' One test a job, through the parts' own classes, against the SQL Server stand-in on 127.0.0.1:1433.
''' </summary>
<TestFixture>
Public Class PartsTests
    Const Database As String = "Data Source=127.0.0.1,1433;Initial Catalog=AMDBv3;User ID=sa;Password=sa"
    Const Master As String = "Data Source=127.0.0.1,1433;Initial Catalog=master;User ID=sa;Password=sa"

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

    ' Reads the job back through the return utility's typed data set.
    Shared Function ReadJob(job As String) As ReturnUtility.AMDBv3DataSet.JOBS_SCHEDULEDRow
        Dim data As New ReturnUtility.AMDBv3DataSet
        Using adapter As New SqlDataAdapter("SELECT * FROM JOBS_SCHEDULED WHERE Job_Name = @Job_Name", Database)
            adapter.SelectCommand.Parameters.AddWithValue("@Job_Name", job)
            adapter.Fill(data.JOBS_SCHEDULED)
        End Using
        Return data.JOBS_SCHEDULED.FindByJob_Name(job)
    End Function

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
        Dim row = ReadJob(job)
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

    ' The form's controls are Friend: reach them as the form's own handlers do.
    Shared Function Part(form As Object, name As String) As Object
        Return form.GetType().GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form)
    End Function

    <Test>
    Public Sub MigrateUtilityMovesTheArchivedFilesAndUpdatesTheJob()
        Dim install = TempFolder(), live = TempFolder(), oldArchive = TempFolder(), newArchive = TempFolder()
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "INSTLOC", install)
        Dim archived = Path.Combine(oldArchive, "job")
        Directory.CreateDirectory(archived)
        File.WriteAllText(Path.Combine(archived, "a.txt"), "a")
        Dim job = "MigrateJob" & Path.GetFileName(live)
        AddJob(job, live, archived, oldArchive, 1)

        Dim form As New MigrateUtility.ScheduledJobsForm
        form.Show()
        CType(Part(form, "JobList"), Windows.Forms.ListBox).SelectedItem = job
        CType(Part(form, "PathTextBox"), Windows.Forms.TextBox).Text = newArchive
        CType(Part(form, "BrowseButton"), Windows.Forms.Button).PerformClick()
        ' The job ends with a message box on its own thread: close it once it shows.
        Dim until = Date.Now.AddSeconds(30)
        While form.Status.Status <> "Finished" AndAlso Date.Now < until
            Windows.Forms.Application.DoEvents()
            For Each box As Windows.Forms.Form In Windows.Forms.Application.OpenForms
                If box IsNot form AndAlso box.IsHandleCreated Then box.BeginInvoke(New Action(AddressOf box.Close))
            Next
            Threading.Thread.Sleep(200)
        End While
        form.Close()

        Assert.AreEqual("Finished", form.Status.Status)
        Dim moved = Path.Combine(newArchive, "job")
        Assert.IsTrue(File.Exists(Path.Combine(moved, "a.txt")))
        Assert.IsFalse(Directory.Exists(archived))
        Dim row = ReadJob(job)
        Assert.AreEqual(moved, row.Job_Destinations)
        Assert.AreEqual(newArchive, row.Job_ArchiveLocation)
    End Sub

    <Test>
    Public Sub UninstallerDropsTheProgressDatabase()
        Using connection As New SqlConnection(Master)
            connection.Open()
            Call New SqlCommand("DROP DATABASE IF EXISTS TSIProgress", connection).ExecuteNonQuery()
            Call New SqlCommand("CREATE DATABASE TSIProgress", connection).ExecuteNonQuery()
        End Using
        Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TSI\DatabaseSettings", "MasterConnectionString", Master)
        Dim settings = Type.GetType("My.MySettings, Uninstaller").GetProperty("Default").GetValue(Nothing)
        CType(settings, Configuration.ApplicationSettingsBase)("LoginConnectionString") = Master

        Dim form As New UninstallForm
        form.Show()
        CType(Part(form, "ActionButton"), Windows.Forms.Button).PerformClick()
        Dim until = Date.Now.AddSeconds(30)
        While Not form.IsDisposed AndAlso Date.Now < until
            Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(100)
        End While

        Assert.IsTrue(form.IsDisposed, "the form closes itself at the end")
        Assert.AreEqual("DONE", form.State.StatusText)
        Assert.AreEqual(9, form.State.Progress)
        Using connection As New SqlConnection(Master)
            connection.Open()
            Assert.IsInstanceOf(Of DBNull)(New SqlCommand("SELECT DB_ID('TSIProgress')", connection).ExecuteScalar())
        End Using
    End Sub

End Class
