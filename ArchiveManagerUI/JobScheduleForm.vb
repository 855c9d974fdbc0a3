''' <summary>
''' Drives a step-by-step wizard that builds one new scheduled archive job and saves it into the
''' JOBS_SCHEDULED table held by the owning JobManagerForm. On load it fills JobList from that
''' table, and the Next and Back buttons then hide one tab panel and show the next: job, path,
''' settings, schedule, recipients and files. SaveJobButton_Click reads every page's controls into a
''' new DataRow, rejects a name already present as a key, then writes through ScheduledJobsAdapter.
''' Database must be assigned before the form is shown, because Load and Save both dereference it.
''' </summary>
Public Class JobScheduleForm

    Public Database As JobManagerForm

    Private Sub JobScheduleForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim scheduled_job_row As DataRow
        Dim same_job_row As DataRow
        Dim flag_same_job As Boolean

        ' The flag is also reset for each row inside the loop, so a match found for one row never
        ' hides a later row.
        flag_same_job = False

        RecipientKindList.SelectedIndex = 0
        WeekPositionList.SelectedIndex = 0
        MonthlyDayList.SelectedIndex = 0

        'Populate the Jobs to do
        For Each scheduled_job_row In Database.JobsDataSet.JOBS_SCHEDULED.Rows

            ' Only rows whose status column is 0 are offered. Rows whose state is 0 also need the
            ' inner scan below; rows with any other state are listed without it.
            If scheduled_job_row.Item("FIELD_JOB_STATUS_COLUMN") = 0 Then
                flag_same_job = False
                If scheduled_job_row.Item("FIELD_JOB_STATE_COLUMN") = 0 Then
                    ' Every row in the table, including the current one, is tested. The row is
                    ' hidden when any row has the weekly flag set to 1 and a rotation timestamp
                    ' equal to this row's user id.
                    For Each same_job_row In Database.JobsDataSet.JOBS_SCHEDULED.Rows
                        If same_job_row.Item("FIELD_JOB_STATE_REPEATE_WEEKLY_COLUMN") = 1 And _
                            same_job_row.Item("FIELD_JOB_STATE_ROTATION_TIMESTAMP_COLUMN") = scheduled_job_row.Item("FIELD_JOB_USER_ID_COLUMN") Then
                            flag_same_job = True
                        End If
                    Next
                End If

                If flag_same_job = False Then
                    JobList.Items.Add(scheduled_job_row.Item("FIELD_JOB_NAME_COLUMN"))
                End If
            End If
        Next

        ' With nothing to pick, the wizard cannot proceed, so the form warns and closes itself
        ' during Load.
        If JobList.Items.Count = 0 Then
            MessageBox.Show("CREATE_JOB_NO_JOB_EXISTS", "WINDOW_TITLE_WARNING", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If
    End Sub

    Private Sub ContinueButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueButton.Click
        ' A path is required only when the default path is not used. The text is not checked here
        ' beyond being non-empty.
        If PathTextBox.Text = "" And UseDefaultPathCheck.Checked.Equals(False) Then
            MessageBox.Show("CREATE_JOB_NO_PATH_MESSAGE", "WINDOW_TITLE_WARNING", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Me.PathTab.Hide()
            Me.SettingsTab.Show()
        End If
    End Sub

    Private Sub SelectJobButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectJobButton.Click
        ' A selection is required because the chosen item becomes both the default file name
        ' prefix and the pointed path saved later.
        If JobList.SelectedItems.Count = 0 Then
            MessageBox.Show("CREATE_JOB_AT_LEAST_ONE_SELECTION", "WINDOW_TITLE_WARNING", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' The proposed name is the selected job followed by the literal suffix. The user may edit
        ' it before saving.
        Me.FileNameTextBox.Text = JobList.SelectedItem & "ARCHIVE_DESTINATION_REP_STR"

        Me.JobSelectTab.Hide()
        Me.PathTab.Show()
    End Sub

    Private Sub BackToJobsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToJobsButton.Click
        Me.PathTab.Hide()
        Me.JobSelectTab.Show()
    End Sub

    Private Sub BrowseFolderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseFolderButton.Click
        If (FolderPicker.ShowDialog() = DialogResult.OK) Then
            If Not FolderPicker.SelectedPath Is Nothing Then
                ' Only folders whose path starts with the literal text are accepted (IndexOf must
                ' return 0). A match anywhere else, or none at all, gives the warning.
                If (FolderPicker.SelectedPath.IndexOf("DEFAULT_ARCHIVE_PATH") <> 0) Then
                    MessageBox.Show("CHOOSE_PATH_ERROR", "CHOOSE_PATH_TO_MOVE_ERROR_TITLE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    ' The accepted path is stored in lower case.
                    Me.PathTextBox.Text = FolderPicker.SelectedPath.ToLower
                End If
            End If
        End If
    End Sub

    Private Sub SettingsBackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsBackButton.Click
        Me.SettingsTab.Hide()
        Me.PathTab.Show()
    End Sub

    Private Sub SettingsNextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsNextButton.Click
        Me.SettingsTab.Hide()
        Me.ScheduleTab.Show()
    End Sub

    Private Sub ScheduleBackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScheduleBackButton.Click
        Me.ScheduleTab.Hide()
        Me.SettingsTab.Show()
    End Sub

    Private Sub ToRecipientsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToRecipientsButton.Click
        Me.ScheduleTab.Hide()
        Me.RecipientsTab.Show()
    End Sub

    Private Sub RecipientsBackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecipientsBackButton.Click
        Me.RecipientsTab.Hide()
        Me.ScheduleTab.Show()
    End Sub

    Private Sub RecipientsNextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecipientsNextButton.Click
        Me.RecipientsTab.Hide()
        Me.FilesTab.Show()
    End Sub

    Private Sub FilesBackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilesBackButton.Click
        Me.FilesTab.Hide()
        Me.RecipientsTab.Show()
    End Sub

    ''' <summary>
    ''' Each schedule radio button enables only its own detail controls, so controls for the other
    ''' modes cannot be edited while that mode is not selected.
    ''' </summary>
    Private Sub ONLY_IF_ONCE_CHECKED(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnceRadio.CheckedChanged
        If OnceRadio.Checked Then
            OnceDatePicker.Enabled = True
        Else
            OnceDatePicker.Enabled = False
        End If
    End Sub

    Private Sub ONLY_IF_WEEKLY_CHECKED(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeeklyRadio.CheckedChanged

        If WeeklyRadio.Checked Then
            WeeklyDay1Check.Enabled = True
            WeeklyDay2Check.Enabled = True
            WeeklyDay3Check.Enabled = True
            WeeklyDay4Check.Enabled = True
            WeeklyDay5Check.Enabled = True
            WeeklyDay6Check.Enabled = True
            WeeklyDay7Check.Enabled = True
        Else
            WeeklyDay1Check.Enabled = False
            WeeklyDay2Check.Enabled = False
            WeeklyDay3Check.Enabled = False
            WeeklyDay4Check.Enabled = False
            WeeklyDay5Check.Enabled = False
            WeeklyDay6Check.Enabled = False
            WeeklyDay7Check.Enabled = False
        End If
    End Sub

    Private Sub ONLY_IF_SELECT_DAYS_CHECKED(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthlyRadio.CheckedChanged
        If MonthlyRadio.Checked Then
            MonthlyDayList.Enabled = True
            WeekPositionList.Enabled = True
        Else
            MonthlyDayList.Enabled = False
            WeekPositionList.Enabled = False
        End If
    End Sub

    Private Sub AddRecipientButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRecipientButton.Click
        ' Both parts are evaluated, since And does not short-circuit. Input is only checked for
        ' containing "@", and the same address may be added more than once.
        If Not RecipientTextBox.Text = "" And RecipientTextBox.Text.IndexOf("@") > -1 Then
            ' The kind comes from RecipientKindList, which Load sets to its first item, so a
            ' selected item exists.
            RecipientsGrid.Rows.Add(RecipientTextBox.Text, RecipientKindList.SelectedItem.ToString)
        End If
    End Sub

    Private Sub RemoveRecipientButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveRecipientButton.Click
        ' Nothing is removed unless exactly one row is selected, so multi-selection is ignored.
        If RecipientsGrid.SelectedRows.Count = 1 Then RecipientsGrid.Rows.Remove(RecipientsGrid.SelectedRows.Item(0))
    End Sub

    Private Sub SaveJobButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveJobButton.Click

        ' Seven characters are replaced with "-" in the box itself. For example "a/b:c" becomes
        ' "a-b-c", and the user sees the result even if the save is then refused.
        FileNameTextBox.Text = FileNameTextBox.Text.Replace("/", "-")
        FileNameTextBox.Text = FileNameTextBox.Text.Replace("\", "-")
        FileNameTextBox.Text = FileNameTextBox.Text.Replace(":", "-")
        FileNameTextBox.Text = FileNameTextBox.Text.Replace("<", "-")
        FileNameTextBox.Text = FileNameTextBox.Text.Replace(">", "-")
        FileNameTextBox.Text = FileNameTextBox.Text.Replace("*", "-")
        FileNameTextBox.Text = FileNameTextBox.Text.Replace("|", "-")

        ' Rows.Find searches on the table's primary key, so the table must define one. A match
        ' means a job with this key already exists.
        If Database.JobsDataSet.JOBS_SCHEDULED.Rows.Find(FileNameTextBox.Text) Is Nothing Then
            Dim new_scheduled_job_row As DataRow
            Dim destination_email_address As String
            Dim grid_row As DataGridViewRow
            new_scheduled_job_row = Database.JobsDataSet.JOBS_SCHEDULED.NewRow
            new_scheduled_job_row.Item("FIELD_JOB_NAME_COLUMN") = FileNameTextBox.Text
            new_scheduled_job_row.Item("FIELD_POINTED_PATH_COLUMN") = JobList.SelectedItem
            ' With the default path checked, both path columns are stored as empty strings;
            ' otherwise both receive the same PathTextBox text.
            If UseDefaultPathCheck.Checked.Equals(True) Then
                new_scheduled_job_row.Item("FIELD_COPY_DESTINATION_PATH_COLUMN") = ""
                new_scheduled_job_row.Item("FIELD_COPY_JOB_ROTATION_COLUMN") = ""
            Else
                new_scheduled_job_row.Item("FIELD_COPY_DESTINATION_PATH_COLUMN") = PathTextBox.Text
                new_scheduled_job_row.Item("FIELD_COPY_JOB_ROTATION_COLUMN") = PathTextBox.Text
            End If
            ' NumericUpDown.Value is a Decimal and is stored into these columns as is.
            new_scheduled_job_row.Item("FIELD_JOB_RETAINED_MONTHS_COLUMN") = DayUpDown.Value
            new_scheduled_job_row.Item("FIELD_JOB_RETAINED_YEARS_COLUMN") = MonthUpDown.Value
            new_scheduled_job_row.Item("FIELD_JOB_RETAINED_IS_DURING_MAX_COLUMN") = RetryCountUpDown.Value
            ' New rows get state 1 and status 0, so on the next load they are listed without the
            ' inner scan.
            new_scheduled_job_row.Item("FIELD_JOB_STATE_COLUMN") = 1
            new_scheduled_job_row.Item("FIELD_JOB_COMMENT_FROM_ADMIN_COLUMN") = 0

            new_scheduled_job_row.Item("FIELD_JOB_STATUS_COLUMN") = 0

            new_scheduled_job_row.Item("FIELD_JOB_ROTATION_COLUMN") = IntervalTrackBar.Value
            new_scheduled_job_row.Item("FIELD_JOB_STARTED_DATE_COLUMN") = "ACTION_NOT_YET_DONE"

            ' The schedule type is 0 for once, 1 for weekly and 2 for monthly. If no radio is
            ' checked, none of the schedule columns is set.
            If OnceRadio.Checked Then
                new_scheduled_job_row.Item("FIELD_JOB_SCHEDULE_TYPE_COLUMN") = 0
                new_scheduled_job_row.Item("FIELD_JOB_SCHEDULE_TIME_COLUMN") = TimePicker.Value
                new_scheduled_job_row.Item("FIELD_JOB_START_SCHEDULE_COLUMN") = OnceDatePicker.Value
            ElseIf WeeklyRadio.Checked Then
                new_scheduled_job_row.Item("FIELD_JOB_SCHEDULE_TYPE_COLUMN") = 1
                new_scheduled_job_row.Item("FIELD_JOB_SCHEDULE_TIME_COLUMN") = TimePicker.Value
                ' The literal tokens for the checked boxes are joined with ";". For example, boxes
                ' 1 and 3 give ";THURSDAY_NUM;SUNDAY_NUM", which becomes "THURSDAY_NUM;SUNDAY_NUM"
                ' once the leading separator is removed.
                Dim scheduled_date As String
                scheduled_date = ""
                If WeeklyDay1Check.Checked Then scheduled_date += ";THURSDAY_NUM"
                If WeeklyDay2Check.Checked Then scheduled_date += ";FRIDAY_NUM"
                If WeeklyDay3Check.Checked Then scheduled_date += ";SUNDAY_NUM"
                If WeeklyDay4Check.Checked Then scheduled_date += ";TUESDAY_NUM"
                If WeeklyDay5Check.Checked Then scheduled_date += ";MONDAY_NUM"
                If WeeklyDay6Check.Checked Then scheduled_date += ";WEDNESDAY_NUM"
                If WeeklyDay7Check.Checked Then scheduled_date += ";SATURTAY_NUM"
                ' If no day is checked, the empty string is stored, because Remove would fail on
                ' an empty string.
                If Not (scheduled_date = "") Then
                    scheduled_date = scheduled_date.Remove(0, 1)
                End If
                new_scheduled_job_row.Item("FIELD_JOB_DAYS_OF_WEEK_COLUMN") = scheduled_date

            ElseIf MonthlyRadio.Checked Then
                new_scheduled_job_row.Item("FIELD_JOB_SCHEDULE_TYPE_COLUMN") = 2
                new_scheduled_job_row.Item("FIELD_JOB_SCHEDULE_TIME_COLUMN") = TimePicker.Value

                ' Only these two items are mapped, to 0 and 1. Any other selection leaves the
                ' column unset.
                If WeekPositionList.SelectedItem = "NIGHT_FRENCH" Then
                    new_scheduled_job_row.Item("FIELD_JOB_READ_FILE_TYPE_COLUMN") = 0
                ElseIf WeekPositionList.SelectedItem = "DAY_FRENCH" Then
                    new_scheduled_job_row.Item("FIELD_JOB_READ_FILE_TYPE_COLUMN") = 1
                End If

                ' Each recognised day text maps to a fixed number from 0 to 6. Text not listed
                ' leaves the column unset.
                Select Case MonthlyDayList.SelectedItem
                    Case "THURSDAY_FRENCH"
                        new_scheduled_job_row.Item("FIELD_JOB_CREASING_TYPE_COLUMN") = 0
                    Case "FRIDAY_FRENCH"
                        new_scheduled_job_row.Item("FIELD_JOB_CREASING_TYPE_COLUMN") = 1
                    Case "WEDNESDAY_FRENCH"
                        new_scheduled_job_row.Item("FIELD_JOB_CREASING_TYPE_COLUMN") = 2
                    Case "SUNDAY_FRENCH"
                        new_scheduled_job_row.Item("FIELD_JOB_CREASING_TYPE_COLUMN") = 3
                    Case "MONDAY_FRENCH"
                        new_scheduled_job_row.Item("FIELD_JOB_CREASING_TYPE_COLUMN") = 4
                    Case "TUESDAY_FRENCH"
                        new_scheduled_job_row.Item("FIELD_JOB_CREASING_TYPE_COLUMN") = 5
                    Case "SATURDAY_FRENCH"
                        new_scheduled_job_row.Item("FIELD_JOB_CREASING_TYPE_COLUMN") = 6
                End Select
            End If

            new_scheduled_job_row.Item("FIELD_JOB_STATE_DOING_COLUMN") = False
            new_scheduled_job_row.Item("FIELD_JOB_STATE_REPEATE_WEEKLY_COLUMN") = False
            new_scheduled_job_row.Item("FIELD_JOB_STATE_ROTATION_TIMESTAMP_COLUMN") = False
            new_scheduled_job_row.Item("FIELD_COMPUTE_PERCENT_COLUMN") = 0
            new_scheduled_job_row.Item("FIELD_JOB_STARTED_COLUMN") = True
            destination_email_address = ""
            ' Each grid row becomes "address/kind" joined with ";". For example, two rows give
            ' "a@x/To;b@y/Cc" after the leading separator is stripped below.
            For Each grid_row In RecipientsGrid.Rows
                destination_email_address = destination_email_address & ";" & grid_row.Cells.Item(0).Value & "/" & grid_row.Cells.Item(1).Value
            Next

            If Not (destination_email_address = "") Then
                destination_email_address = destination_email_address.Remove(0, 1)
            End If
            new_scheduled_job_row.Item("FIELD_JOB_MAILING_LIST_COLUMN") = destination_email_address

            ' The row is added, then pushed to the data source by Update, and only then accepted.
            ' Calling AcceptChanges first would clear the Added state that Update uses to choose
            ' which rows to insert.
            new_scheduled_job_row.EndEdit()
            Database.JobsDataSet.JOBS_SCHEDULED.Rows.Add(new_scheduled_job_row)
            Database.ScheduledJobsAdapter.Update(Database.JobsDataSet.JOBS_SCHEDULED)
            Database.JobsDataSet.JOBS_SCHEDULED.AcceptChanges()
            MessageBox.Show("CREATE_JOB_COMPLETED_MESSAGE", "CREATE_JOB_AT_JOB_CREATED", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The form closes only after a successful save. On the duplicate branch it stays open
            ' so the name can be changed.
            Me.Close()
        Else
            MessageBox.Show("CREATE_JOB_ALREADY_EXIST_MESSAGE", "CREATE_JOB_ALREADY_EXIST_TITLE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub UseDefaultPathCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseDefaultPathCheck.CheckedChanged
        ' Disabling the box leaves its text in place, but Save ignores that text while the default
        ' path is checked.
        If UseDefaultPathCheck.Checked.Equals(True) Then
            PathTextBox.Enabled = False
        Else
            PathTextBox.Enabled = True
        End If
    End Sub

End Class
