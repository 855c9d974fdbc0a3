' Creates the database unless a connection probe already succeeds, then builds its tables over a
' connection string read from the registry. Progress and state are published through public fields
' for a poller to read. Every finishing path clears bRunning, and any error is shown in a message
' box.
Imports System.Data.SqlClient

Public Class InstallTask

    ''' <summary>
    ''' Public fields read by the progress form; nProgress climbs from 1 to 9 as steps complete.
    ''' </summary>
    Public strState As String = StringDecryptor.PlainValue01
    Public nProgress As Int32 = 1
    Public bRunning As Boolean = True

    Sub New()
    End Sub

    Sub RunInstall()
        strState = StringDecryptor.PlainValue02
        Dim conn As SqlConnection = Nothing
        Dim alreadyInstalled As Boolean
        Dim ex As Exception

        Try
            alreadyInstalled = False
            conn = New SqlConnection(StringDecryptor.PlainValue03)
            Try
                'Try connecting to BlendBase. If works, it is already installed.
                conn.Open()
                conn.Close()
                alreadyInstalled = True
            Catch ex
                alreadyInstalled = False
            End Try

            If alreadyInstalled.Equals(False) Then

                Dim strPath As String = CStr(My.Computer.Registry.GetValue(StringDecryptor.PlainValue04, StringDecryptor.PlainValue05, StringDecryptor.PlainValue06))
                nProgress = 2
                conn = New SqlConnection(StringDecryptor.PlainValue07)

                ' Single quotes in the path are doubled so it stays inside the SQL string literals
                ' it is spliced into.
                Dim createDb As New System.Data.SqlClient.SqlCommand(StringDecryptor.PlainValue08 & Replace(strPath, "'", "''") & StringDecryptor.PlainValue09 & Replace(strPath, "'", "''") & StringDecryptor.PlainValue10, conn)
                'Create database
                nProgress = 3
                conn.Open()
                createDb.ExecuteNonQuery()
                conn.Close()

                nProgress = 4
                strPath = CStr(My.Computer.Registry.GetValue(StringDecryptor.PlainValue11, StringDecryptor.PlainValue12, StringDecryptor.PlainValue13))
                ' The connection string can be replaced here only because the connection was
                ' closed above; SqlConnection refuses the change while open.
                conn.ConnectionString = strPath
                nProgress = 5
                Dim createTbl As New System.Data.SqlClient.SqlCommand(StringDecryptor.PlainValue14, conn)
                'Create top level tables in DB
                nProgress = 6
                conn.Open()
                nProgress = 7
                createTbl.ExecuteNonQuery()
                nProgress = 8
                'Create support with foreign keys
                createTbl.CommandText = StringDecryptor.PlainValue15
                createTbl.ExecuteNonQuery()
                'Create tables with foreign keys
                nProgress = 9
                createTbl.CommandText = StringDecryptor.PlainValue16
                createTbl.ExecuteNonQuery()
                nProgress = 9
                conn.Close()
                'Installation complete
                bRunning = False
            Else
                nProgress = 9
                bRunning = False
            End If

        Catch ex
            ' A failure mid-sequence may leave the connection open, so close it before reporting.
            If conn IsNot Nothing Then conn.Close()
            MessageBox.Show(StringDecryptor.PlainValue17 & ex.Message, StringDecryptor.PlainValue18, MessageBoxButtons.OK)
            bRunning = False
        End Try
    End Sub

End Class
