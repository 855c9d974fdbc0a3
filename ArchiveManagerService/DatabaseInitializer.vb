Imports System.Data.SqlClient

Public Class DatabaseInitializer
    Public ConnectionString As String = ""

    Public DataStore As ArchiveManagerService

    Public Function InitializeDatabase() As Object
        Dim command As SqlCommand
        Dim connection As SqlConnection = New SqlConnection(Me.ConnectionString)
        command = New SqlCommand()

        Try
            command.CommandText = StringConstants.vq
            command.Connection = connection
            connection.Open()
            command.ExecuteNonQuery()

            command.CommandText = StringConstants.vs
            command.ExecuteNonQuery()

            connection.Close()

            InitializeDatabase = Nothing
        Catch e As Exception
            InitializeDatabase = e
        Finally
            connection.Dispose()
        End Try

        If InitializeDatabase Is Nothing Then
            With DataStore
                .ExclusionsAdapter.Fill(.DataSet.EXCLUSIONS)
                .ExtensionsAdapter.Fill(.DataSet.EXTENSIONS)
                .JobExtInstAdapter.Fill(.DataSet.JOBEXTINST)
                .JobsRunningAdapter.Fill(.DataSet.JOBS_RUNNING)
                .JobsScheduledAdapter.Fill(.DataSet.JOBS_SCHEDULED)
                .SettingsAdapter.Fill(.DataSet.SETTINGS)
                .PostJobTasksAdapter.Fill(.DataSet.TASKS_POSTJOB)
                .PreJobTasksAdapter.Fill(.DataSet.TASKS_PREJOB)

                Dim Row_SETTINGS As DataRow

                If IsNothing(.DataSet.SETTINGS.Rows.Find(StringConstants.vu)) Then
                    Row_SETTINGS = .DataSet.SETTINGS.NewRow()
                    Row_SETTINGS.Item(StringConstants.vw) = StringConstants.vy
                    Row_SETTINGS.Item(StringConstants.wa) = StringConstants.wc
                    Row_SETTINGS.Item(StringConstants.we) = 0
                    Row_SETTINGS.Item(StringConstants.wg) = False
                    Row_SETTINGS.Item(StringConstants.wh) = My.Computer.Clock.LocalTime()
                    Row_SETTINGS.EndEdit()

                    .DataSet.SETTINGS.Rows.Add(Row_SETTINGS)
                    .SettingsAdapter.Update(.DataSet.SETTINGS)
                End If

                If IsNothing(.DataSet.SETTINGS.Rows.Find(StringConstants.wj)) Then
                    Row_SETTINGS = .DataSet.SETTINGS.NewRow()
                    Row_SETTINGS.Item(StringConstants.wl) = StringConstants.wn
                    Row_SETTINGS.Item(StringConstants.wp) = StringConstants.wr
                    Row_SETTINGS.Item(StringConstants.wt) = 0
                    Row_SETTINGS.Item(StringConstants.wv) = False
                    Row_SETTINGS.Item(StringConstants.wx) = My.Computer.Clock.LocalTime()
                    Row_SETTINGS.EndEdit()

                    .DataSet.SETTINGS.Rows.Add(Row_SETTINGS)
                    .SettingsAdapter.Update(.DataSet.SETTINGS)
                End If
            End With
        End If
    End Function
End Class
