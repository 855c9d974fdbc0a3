''' <summary>
''' Lists the enabled jobs, polls Status once a second and locks editing while a job is busy.
''' </summary>
Public Class ScheduledJobsForm
    Public Status As New FileMoveJob

    Public Sub New()
        InitializeComponent()
        AddHandler BrowseButton.Click, AddressOf BrowseButton_Click
    End Sub

    Private Sub ScheduledJobsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim connectionString As String                                                'Connection String
        Control.CheckForIllegalCrossThreadCalls = False

        ' Messages.DefaultConnectionString is used when the value or the key itself is missing.
        connectionString = If(My.Computer.Registry.GetValue(Messages.InstallRegistryKey, Messages.ConnectionStringValue, Messages.DefaultConnectionString), Messages.DefaultConnectionString)
        Me.JobsTableAdapter.Connection.ConnectionString = connectionString
        Me.JobsTableAdapter.Fill(Me.JobsDataSet.JOBS_SCHEDULED)

        'Fill listbox with the tasknames
        For Each row As Data.DataRow In Me.JobsDataSet.JOBS_SCHEDULED.Rows             'For each record in the data table
            ' Object.Equals needs a boxed Integer 0 here, so a zero stored as another numeric type
            ' or as DBNull will not match.
            If row.Item(Messages.JobTypeColumn).Equals(0) Then

                JobList.Items.Add(row.Item(Messages.JobNameColumn))                                 'Add it to the Listbox
            End If
        Next

        If JobList.Items.Count > 0 Then JobList.SelectedIndex = 0                       'If there are items, select the first one by default

        RefreshTimer.Enabled = True                                                     'Enable the interface timer
        RefreshTimer.Start()                                                            'Start the timer

    End Sub

    Private Sub SelectPathButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectPathButton.Click

        If JobList.SelectedItem IsNot Nothing Then
            ' Rows.Find needs a primary key on the table, so the column listed at the Add call
            ' below must be that key.
            Dim row As Data.DataRow = Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(JobList.SelectedItem) 'Find the data row for the task selcted

            If Not row Is Nothing Then                                                                  'If found, else new task

                If PathTextBox.Text.Equals("") Then FolderDialog.SelectedPath = System.Convert.ToString(row(Messages.ReplaceTextColumn)) Else FolderDialog.SelectedPath = PathTextBox.Text  'If there is currently a path selected, use that, else use what is in the DB

                If FolderDialog.ShowDialog = Windows.Forms.DialogResult.OK AndAlso FolderDialog.SelectedPath IsNot Nothing Then 'Did they hit OK (and not cancel)?

                    ' The folder must exist and its path must start with Messages.UncPrefix.
                    If My.Computer.FileSystem.DirectoryExists(FolderDialog.SelectedPath) And FolderDialog.SelectedPath.IndexOf(Messages.UncPrefix).Equals(0) Then  'Is eveything OK?

                        PathTextBox.Text = FolderDialog.SelectedPath                                    'Yes - then write it to the text field

                    Else
                        MessageBox.Show("ERROR: DIRECTORY NOT FOUND OR NOT A UNC PATH", Messages.AppTitle, MessageBoxButtons.OK, MessageBoxIcon.Exclamation) 'No - then error

                    End If
                End If
            End If
        End If

    End Sub

    Private Sub RefreshTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick

        StatusValue.Text = Status.Status                                                        'Display the screen data
        MessageValue.Text = Status.CurrentPath

        ' Any status other than Messages.StatusRunning unlocks the controls, including an empty one.
        If Status.Status = Messages.StatusRunning Then                                                     'Check the status
            SelectPathButton.Enabled = False                                                    'If the selected job is being imported then disable modifications
            CloseButton.Enabled = False
            BrowseButton.Enabled = False
            JobList.Enabled = False
        Else
            SelectPathButton.Enabled = True                                                     'Else, enable modifications by user
            CloseButton.Enabled = True
            BrowseButton.Enabled = True
            JobList.Enabled = True
        End If

    End Sub

    Private Sub JobList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JobList.SelectedIndexChanged
        ' With the box empty, the next Browse starts from the path stored for the job.
        PathTextBox.Text = ""                                                                   'Clear path data if user selects a new task
    End Sub

    ''' <summary>
    ''' Run Now: migrates the selected job's archive folders from its archive location to the path
    ''' chosen above (or the stored one when none was chosen), on a thread of its own.
    ''' </summary>
    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If JobList.SelectedItem IsNot Nothing Then
            Dim row As Data.DataRow = Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(JobList.SelectedItem)

            Status = New FileMoveJob
            Status.Database = Me
            Status.JobId = JobList.SelectedItem
            Status.SourcePaths = row(Messages.SourcePathsColumn).ToString.Split(";"c)
            Status.TargetPaths = row(Messages.TargetPathsColumn).ToString.Split(";"c)
            Status.Action = row(Messages.ActionColumn)
            Status.BackupFolder = row(Messages.BackupFolderColumn)
            Status.SearchText = row(Messages.ReplaceTextColumn)
            If PathTextBox.Text.Equals("") Then Status.ReplaceText = row(Messages.ReplaceTextColumn) Else Status.ReplaceText = PathTextBox.Text
            Dim jobThread As New Threading.Thread(AddressOf Status.Run)
            jobThread.Start()
        End If

    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

End Class
