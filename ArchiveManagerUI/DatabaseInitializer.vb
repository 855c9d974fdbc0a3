Imports System.Data.SqlClient

''' <summary>
''' ConnectionString and Data must be set before InitializeDatabase is called.
''' </summary>
Public Class DatabaseInitializer
    Public ConnectionString As String = ""
    Public Data As JobManagerForm

    ''' <summary>
    ''' Returns Nothing on success, or the exception from the setup commands. Tables are filled only
    ''' after setup succeeds; errors from the fills or updates reach the caller.
    ''' </summary>
    Public Function InitializeDatabase() As Object
        Dim command As SqlCommand
        Dim connection As New SqlConnection(ConnectionString)
        command = New SqlCommand
        Dim result As Exception
        Try
            command.CommandText = Decryptor.CreateDatabaseCommand
            command.Connection = connection
            connection.Open()
            command.ExecuteNonQuery()
            command.CommandText = Decryptor.CreateTablesCommand
            command.ExecuteNonQuery()
            connection.Close()
            result = Nothing
        Catch ex As Exception
            result = ex
        Finally
            connection.Dispose()
        End Try
        If result Is Nothing Then
            Data.ExclusionsAdapter.Fill(Data.JobsDataSet.EXCLUSIONS)
            Data.ExtensionsAdapter.Fill(Data.JobsDataSet.EXTENSIONS)
            Data.JobExtensionsAdapter.Fill(Data.JobsDataSet.JOBEXTINST)
            Data.RunningJobsAdapter.Fill(Data.JobsDataSet.JOBS_RUNNING)
            Data.ScheduledJobsAdapter.Fill(Data.JobsDataSet.JOBS_SCHEDULED)
            Data.SettingsAdapter.Fill(Data.JobsDataSet.SETTINGS)
            Data.PostJobTasksAdapter.Fill(Data.JobsDataSet.TASKS_POSTJOB)
            Data.PreJobTasksAdapter.Fill(Data.JobsDataSet.TASKS_PREJOB)
            Dim row As DataRow
            ' Find searches by the SETTINGS primary key and throws if the table has none. A row is
            ' added only when its key is absent, so repeated runs add no duplicates.
            If Data.JobsDataSet.SETTINGS.Rows.Find(Decryptor.FirstSettingKey) Is Nothing Then
                row = Data.JobsDataSet.SETTINGS.NewRow
                row(Decryptor.FirstKeyColumn) = Decryptor.FirstKeyValue
                row(Decryptor.FirstValueColumn) = Decryptor.FirstDefaultValue
                row(Decryptor.FirstNumberColumn) = 0
                row(Decryptor.FirstFlagColumn) = False
                row(Decryptor.FirstTimeColumn) = My.Computer.Clock.LocalTime
                row.EndEdit()
                Data.JobsDataSet.SETTINGS.Rows.Add(row)
                ' Update writes the new row at once. The second Update sends only changes still
                ' pending.
                Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
            End If
            If Data.JobsDataSet.SETTINGS.Rows.Find(Decryptor.SecondSettingKey) Is Nothing Then
                row = Data.JobsDataSet.SETTINGS.NewRow
                row(Decryptor.SecondKeyColumn) = Decryptor.SecondKeyValue
                row(Decryptor.SecondValueColumn) = Decryptor.SecondDefaultValue
                row(Decryptor.SecondNumberColumn) = 0
                row(Decryptor.SecondFlagColumn) = False
                row(Decryptor.SecondTimeColumn) = My.Computer.Clock.LocalTime
                row.EndEdit()
                Data.JobsDataSet.SETTINGS.Rows.Add(row)
                Data.SettingsAdapter.Update(Data.JobsDataSet.SETTINGS)
            End If
        End If
        Return result
    End Function
End Class
