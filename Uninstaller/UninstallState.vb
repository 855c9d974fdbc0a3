''' <summary>
''' Drops a SQL Server database and then its login, step by step, from a method meant to run on a
''' worker thread. It publishes StatusText, Progress and KeepOpen as plain fields for another thread
''' to poll. The first connection string comes from the registry and the second from application
''' settings. Any exception shows a message and clears KeepOpen.
''' </summary>
Public Class UninstallState

    Public StatusText As String = "Ready"
    Public Progress As Integer = 1
    Public KeepOpen As Boolean = True

    Public Sub Uninstall()

        StatusText = "Checking registry settings"

        Dim myConnection As SqlClient.SqlConnection = Nothing

        Try

            Dim SqlServer_name As String

            ' If the key exists but this value does not, GetValue returns its third argument, so
            ' the current StatusText becomes the connection string.
            SqlServer_name = CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\TSI\DatabaseSettings", "MasterConnectionString", StatusText))

            Progress = 1

            ' The following code creates an instance of the SqlConnection class.

            myConnection = New SqlClient.SqlConnection(SqlServer_name)

            ' The following code creates an instance of the SqlCommand class.

            Const strTransactSql As String = "ALTER DATABASE TSIProgress SET SINGLE_USER WITH ROLLBACK IMMEDIATE;"
            ' SINGLE_USER WITH ROLLBACK IMMEDIATE disconnects other sessions and rolls back their
            ' work, so the drop that follows is not blocked by open connections.
            Dim mySqlSingle_User As New SqlClient.SqlCommand(strTransactSql, myConnection)


            myConnection.Open()

            Progress = 2

            ' ExecuteNonQuery does not return rows so it just returns a
            ' numeric value indicating the rows affected.
            mySqlSingle_User.ExecuteNonQuery()

            Progress = 3

            Const strTransactSQL1 As String = "drop database TSIProgress;"

            Dim mySqlDB_Kill As New SqlClient.SqlCommand(strTransactSQL1, myConnection)

            mySqlDB_Kill.ExecuteNonQuery()

            Progress = 4

            myConnection.Close()
            ' A connection string can only be changed while the connection is closed, which is why
            ' Close comes first.
            myConnection.ConnectionString = My.Settings.LoginConnectionString

            Const strTransactSQL2 As String = "drop login TSIProgress;"

            Dim mySqlLogin_Kill As New SqlClient.SqlCommand(strTransactSQL2, myConnection)

            Progress = 5

            myConnection.Open()

            Progress = 6

            mySqlLogin_Kill.ExecuteNonQuery()

            ' The DB_ID guard runs the single-user statement only if the database still exists, so
            ' after a successful drop it does nothing.
            Dim mySqlUsers_Kill As New SqlClient.SqlCommand("IF DB_ID('TSIProgress') IS NOT NULL " & strTransactSql, myConnection)

            mySqlUsers_Kill.ExecuteNonQuery()

            Progress = 7

            myConnection.Close()

            Progress = 8

            StatusText = "DONE"

            KeepOpen = False

            ' KeepOpen is already false here, so the timer may close the form before it shows 9.
            Progress = 9

        Catch ex As Exception

            If myConnection IsNot Nothing Then myConnection.Dispose()
            MessageBox.Show("The new installer ran into an problem: " & ex.Message, "DB Decomission", MessageBoxButtons.OK)

            ' MessageBox.Show blocks until OK is pressed, so the form stays open until the user
            ' dismisses the message.
            KeepOpen = False

        End Try

    End Sub

End Class
