' Lists the archive files whose names start with a given prefix and opens the one the user picks.
' Load reads the archive directory from the registry into D, and both open handlers reuse it, so
' NamePrefix must be set before the form loads. The button builds the path with DD and the
' double-click builds it with DD2.
Imports System.Collections.ObjectModel

Public Class ArchiveBrowserForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Archive directory set during Load; it is Nothing until then, so the open handlers depend on
    ''' Load having run.
    ''' </summary>
    Dim D As String

	Public NamePrefix As String

    Private Sub ArchiveBrowserForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = Me.Text + " " + NamePrefix
		' Default_Archive_Directory is used when the value or the key itself is missing.
		D = If(My.Computer.Registry.GetValue(RGBDAKey, RGBDAKeyDirectory, Default_Archive_Directory), Default_Archive_Directory)


        Dim files As ReadOnlyCollection(Of String)
        Dim filesRead As Boolean = False

        Try
            files = My.Computer.FileSystem.GetFiles(D + DD3)
            filesRead = True
        Catch pEx As System.IO.PathTooLongException

            ' A path that is too long leaves the list empty with no message; any other failure
            ' shows an error instead.
            filesRead = False
        Catch Ex As Exception
            MessageBox.Show(OP3FolderExplorerError, OP3ErrorFolderListGeneration, MessageBoxButtons.OK)
        End Try

        If filesRead Then
            Dim file As String
            For Each file In files
                ' Case-insensitive prefix test. With NamePrefix "Job", "JOB 1.zip" matches at
                ' index 0, but "Jobs.zip" does not, because a space must follow the prefix.
                If My.Computer.FileSystem.GetName(file).ToLower.ToLower.IndexOf(NamePrefix.ToLower + " ").Equals(0) Then

                    FileList.Items.Add(My.Computer.FileSystem.GetName(file))

                End If
            Next
        End If
    End Sub


    Private Sub OpenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButton.Click
        Dim var As String
        Dim var2 As Integer

        var2 = FileList.SelectedItems.Count

        ' With nothing selected, the click does nothing.
        If var2 > 0 Then
            var = D + DD + FileList.SelectedItem.ToString

            Try

                ' Starts the file through its associated program; any exception, such as a missing
                ' file, shows a message instead.
                Process.Start(var)

            Catch ex As Exception

                MessageBox.Show(OP3CantOpenArchiveAccess, OP3CantOpenArchiveError, MessageBoxButtons.OK)
            End Try
        End If
    End Sub

    Private Sub FileList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileList.DoubleClick
        Dim var As String
        Dim var2 As Integer

        var2 = FileList.SelectedItems.Count

        If var2 > 0 Then
            var = D + DD2 + FileList.SelectedItem.ToString
            Try


                Process.Start(var)
            Catch ex As Exception

                MessageBox.Show(OP3CantOpenArchiveAccess, OP3CantOpenArchiveError, MessageBoxButtons.OK)
            End Try
        End If
    End Sub
End Class
