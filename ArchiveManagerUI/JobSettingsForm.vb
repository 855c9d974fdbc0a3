' Collects the settings for one archive job through a chain of panels shown one at a time, then
' writes the job into the data set held by the JobManagerForm in Database. Each Next or Back
' handler hides the current panel and shows its neighbour, in the order source folders,
' destination, options, schedule, notification, extensions and job name; the folder and
' destination steps will not move forward until their input passes the checks, and the options
' step may open a DisclaimerForm instead. The lists and grid filled along the way are read only
' when Save is clicked. Save builds one JOBS_SCHEDULED row from them and sends it through
' ScheduledJobsAdapter, then replaces this job's JOBEXTINST rows through JobExtensionsAdapter, so
' Database must be set before Save runs.
Partial Public Class JobSettingsForm

    ''' <summary>
    ''' Form that owns JobsDataSet and both table adapters; Save reads and writes only through it,
    ''' so it has to be assigned before the Save button is clicked.
    ''' </summary>
    Public Database As JobManagerForm

#Region "JobSettingsForm Load"

    'Preselect the list boxes and the minimum retention
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Index 0 needs each list to have items at design time; the mode is chosen by its text,
        ' which must match the wording Save compares against.
        ArchiveTypeList.SelectedIndex = 0
        ModeList.SelectedItem = "Post Next Available Window"
        ' Starting at 3 keeps the value at the lowest level the ValueChanged handler accepts
        ' without asking, so the default never triggers the warning.
        RetentionDaysBox.Value = 3
        IntervalList.SelectedIndex = 0
        WeekdayList.SelectedIndex = 0
        NotificationTypeList.SelectedIndex = 0
    End Sub

#End Region

#Region "Navigation"

    'Go to the destination panel once at least one source folder is added
    Private Sub ToPathTabButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToPathTabButton.Click
        ' Save joins the folders with a leading ';' and then removes the first character, which
        ' needs at least one folder; this check enforces that before the later panels are reached.
        If Me.PathList.Items.Count = 0 Then
            MessageBox.Show("Please add at least one source folder.", "No Folders",
             MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            SettingsTab.Hide()
            PathTab.Show()
        End If
    End Sub

    'Go back to the source folders panel
    Private Sub NextToSettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextToSettingsButton.Click
        PathTab.Hide()
        SettingsTab.Show()
    End Sub

    'Go to the options panel once a valid destination is entered
    Private Sub ToOptionsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToOptionsButton.Click
        ' An empty box gets its own message; otherwise IndexOf returns 0 only when the text starts
        ' with two backslashes, as a UNC path does: "\\host\share" passes, while "C:\data" gives
        ' -1 and "x\\y" gives 1, and both are refused.
        If PathTextBox.Text = "" Then
            MessageBox.Show("Please enter a destination path.", "No Destination",
             MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf PathTextBox.Text.IndexOf("\\") <> 0 Then
            MessageBox.Show("The destination has to be a network path starting with \\", "Invalid Destination",
             MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            PathTab.Hide()
            OptionsTab.Show()
        End If
    End Sub

    'Go back to the destination panel
    Private Sub BackToPathButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToPathButton.Click
        OptionsTab.Hide()
        PathTab.Show()
    End Sub

    'Go to the schedule panel or show the disclaimer first
    Private Sub OptionsNextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsNextButton.Click

        ' Every archive type except Folder List goes straight to the schedule panel; Folder List
        ' opens a modeless DisclaimerForm, leaves the options panel showing, and passes this form
        ' to it through MainForm.
        If Not Me.ArchiveTypeList.SelectedItem = "Folder List" Then

            OptionsTab.Hide()
            SchedulingTab.Show()

        Else

            Dim Disclaimer As New DisclaimerForm
            Disclaimer.MainForm = Me
            Disclaimer.Show()

        End If

    End Sub

    'Go back to the options panel
    Private Sub BackToOptionsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToOptionsButton.Click
        SchedulingTab.Hide()
        OptionsTab.Show()
    End Sub

    'Go to the notification panel
    Private Sub ToNotificationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToNotificationButton.Click
        SchedulingTab.Hide()
        NotificationTab.Show()
    End Sub

    'Go back to the schedule panel
    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        NotificationTab.Hide()
        SchedulingTab.Show()
    End Sub

    'Go to the extensions panel
    Private Sub ToExtensionsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToExtensionsButton.Click
        NotificationTab.Hide()
        ExtensionsTab.Show()
    End Sub

    'Go back to the notification panel
    Private Sub BackToNotificationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToNotificationButton.Click
        ExtensionsTab.Hide()
        NotificationTab.Show()
    End Sub

    'Go to the job name panel
    Private Sub BackToGeneralButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToGeneralButton.Click
        ExtensionsTab.Hide()
        GeneralTab.Show()
    End Sub

    'Go back to the extensions panel
    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        GeneralTab.Hide()
        ExtensionsTab.Show()
    End Sub

#End Region

#Region "Source Folders"

    Private Sub BrowseFolderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseFolderButton.Click
        ' Cancelling the dialog leaves the text unchanged; no UNC check is made here because
        ' AddFolderButton checks the text when the folder is added.
        If FolderDialog.ShowDialog() = DialogResult.OK AndAlso Not FolderDialog.SelectedPath Is Nothing Then
            FolderTextBox.Text = FolderDialog.SelectedPath
        End If
    End Sub

    'Add a source folder unless it is already in the list
    Private Sub AddFolderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFolderButton.Click
        Dim Exists As Boolean
        ' Empty text is ignored without a message.
        If Not Me.FolderTextBox.Text = "" Then
            If Not FolderTextBox.Text.IndexOf("\\") = 0 Then
                MessageBox.Show("The folder has to be a network path starting with \\", "Invalid Folder",
                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Exists = False
                ' Items are stored in lower case, so comparing them with the lowered text makes
                ' the duplicate test case-insensitive: with "\\host\share" already listed,
                ' "\\HOST\Share" is refused.
                For Each Item As String In PathList.Items
                    If Item = FolderTextBox.Text.ToLower() Then
                        Exists = True
                    End If
                Next
                If Exists Then
                    MessageBox.Show("This folder is already in the list.", "Duplicate Folder",
                     MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Else
                    ' The same lower-case strings later become JOBDEVICES and feed JOBPATHS in
                    ' Save.
                    PathList.Items.Add(FolderTextBox.Text.ToLower())
                End If
            End If
        End If
    End Sub

    Private Sub RemoveFolderButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveFolderButton.Click
        If PathList.SelectedItem IsNot Nothing Then
            ' Remove deletes the first equal item; since duplicates are refused, that item is the
            ' selected one.
            Me.PathList.Items.Remove(Me.PathList.SelectedItem)
        End If
    End Sub

#End Region

#Region "Destination"

    Private Sub BrowsePathButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowsePathButton.Click
        If FolderDialog.ShowDialog() = DialogResult.OK AndAlso Not FolderDialog.SelectedPath Is Nothing Then
            ' The chosen folder must also be a UNC path; a picked path is lower-cased, but text
            ' typed directly into PathTextBox keeps its case.
            If Not FolderDialog.SelectedPath.IndexOf("\\") = 0 Then
                MessageBox.Show("The destination has to be a network path starting with \\", "Invalid Destination",
                 MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                PathTextBox.Text = FolderDialog.SelectedPath.ToLower
            End If
        End If
    End Sub

#End Region

#Region "Options"

    'Warn the user when fewer than three days are kept
    Private Sub RetentionDaysBox_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetentionDaysBox.ValueChanged
        ' Answering No restores 3, which raises ValueChanged again but skips the prompt because 3
        ' is not below 3; answering Yes keeps the smaller value, which Save then writes as
        ' JSTRMAXR.
        If RetentionDaysBox.Value < 3 Then
            If MessageBox.Show("Keeping fewer than 3 days of archives is not recommended. Do you want to continue?", "Warning", MessageBoxButtons.YesNo,
                               MessageBoxIcon.Question) = DialogResult.No Then
                RetentionDaysBox.Value = 3
            End If
        End If
    End Sub

#End Region

#Region "Schedule"

    Private Sub OnceRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnceRadio.CheckedChanged
        ' Only the one-time schedule stores a start date, because Save writes JSCHEDDATE only in
        ' that branch; StartTimePicker is not toggled, since every schedule type writes
        ' JSCHEDTIME.
        If OnceRadio.Checked Then
            StartDatePicker.Enabled = True
        Else
            StartDatePicker.Enabled = False
        End If
    End Sub

    Private Sub WeekCheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeeklyRadio.CheckedChanged
        ' The day boxes keep their checks while disabled, but Save reads them only when
        ' WeeklyRadio is checked.
        If WeeklyRadio.Checked Then
            MondayBox.Enabled = True
            TuesdayBox.Enabled = True
            WednesdayBox.Enabled = True
            SundayBox.Enabled = True
            ThursdayBox.Enabled = True
            FridayBox.Enabled = True
            SaturdayBox.Enabled = True
        Else
            MondayBox.Enabled = False
            TuesdayBox.Enabled = False
            WednesdayBox.Enabled = False
            SundayBox.Enabled = False
            ThursdayBox.Enabled = False
            FridayBox.Enabled = False
            SaturdayBox.Enabled = False
        End If
    End Sub

    Private Sub bMonthMinMax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthlyRadio.CheckedChanged
        ' The interval and weekday lists feed JSCHEDINTERVAL and JSCHEDWEEKDAY, which Save fills
        ' only for a monthly schedule.
        If MonthlyRadio.Checked Then
            WeekdayList.Enabled = True
            IntervalList.Enabled = True
        Else
            WeekdayList.Enabled = False
            IntervalList.Enabled = False
        End If
    End Sub

#End Region

#Region "Notification"

    Private Sub btnAddPlaylist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRecipientButton.Click
        ' A recipient is added only when the text is non-empty and contains an @; any other text
        ' is dropped without a message. The second column takes the selected notification type,
        ' which Form_Load preselects.
        If Not Me.RecipientTextBox.Text = "" And Me.RecipientTextBox.Text.IndexOf("@") > -1 Then
            Me.RecipientsGrid.Rows.Add(Me.RecipientTextBox.Text, Me.NotificationTypeList.SelectedItem.ToString)
        End If

    End Sub

    Private Sub btnDelDst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveRecipientButton.Click
        ' Removal happens only when exactly one row is selected; with several rows selected,
        ' nothing is removed.
        If Me.RecipientsGrid.SelectedRows.Count = 1 Then
            Me.RecipientsGrid.Rows.Remove(Me.RecipientsGrid.SelectedRows.Item(0))
        End If

    End Sub

#End Region

#Region "Extensions"

    'Add an extension unless it is already in the list
    Private Sub AddExtensionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddExtensionButton.Click
        If Not Me.ExtensionTextBox.Text = "" Then
            ' The text must begin with a dot, so ".pdf" is accepted while "pdf" and "a.pdf" are
            ' refused.
            If Not ExtensionTextBox.Text.IndexOf(".") = 0 Then
                MessageBox.Show("Extensions have to start with a dot.", "Invalid Extension", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Dim i As Integer
                Dim Exists As Boolean = False
                For i = 0 To ExtensionsList.Items.Count - 1
                    ' Both sides are lower-cased, so ".PDF" matches an existing ".pdf".
                    If ExtensionTextBox.Text.ToLower() = ExtensionsList.Items.Item(i).ToString().ToLower() Then
                        Exists = True
                    End If
                Next
                If Exists Then
                    MessageBox.Show("This extension is already in the list.", "Duplicate Extension", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Else
                    ' The extension is stored in lower case, with its checked state taken from
                    ' CheckNewExtensionBox; Save later writes that state as JOBEXTINSTCHECKED.
                    ExtensionsList.Items.Add(ExtensionTextBox.Text.ToLower(), CheckNewExtensionBox.Checked)
                End If
            End If
        End If

    End Sub

    Private Sub RemoveExtensionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveExtensionButton.Click
        If ExtensionsList.SelectedItem IsNot Nothing Then
            Me.ExtensionsList.Items.Remove(Me.ExtensionsList.SelectedItem)
        End If
    End Sub

    'Disable the extension list when all files are archived
    Private Sub AllFilesBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllFilesBox.CheckedChanged
        ' Only the controls change here: the list keeps its items, and Save still writes them,
        ' while JSTRNBPREV records this box.
        If AllFilesBox.Checked.Equals(True) Then
            ExtensionsList.Enabled = False
            ExtensionTextBox.Enabled = False
            ExtensionsList.Enabled = False
            AddExtensionButton.Enabled = False
            RemoveExtensionButton.Enabled = False
        Else
            ExtensionsList.Enabled = True
            ExtensionTextBox.Enabled = True
            ExtensionsList.Enabled = True
            AddExtensionButton.Enabled = True
            RemoveExtensionButton.Enabled = True
        End If
    End Sub

#End Region

#Region "Save the Settings and Post The Job"

    'Write the job and its extensions to the database
    Private Sub AddJobButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        ' Slash, backslash, colon, question mark, quote, asterisk and pipe become dashes in the
        ' box itself, so the saved name matches what is shown: "Daily/Backup?" becomes
        ' "Daily-Backup-".
        JobNameTextBox.Text = JobNameTextBox.Text.Replace("/", "-")
        JobNameTextBox.Text = JobNameTextBox.Text.Replace("\", "-")
        JobNameTextBox.Text = JobNameTextBox.Text.Replace(":", "-")
        JobNameTextBox.Text = JobNameTextBox.Text.Replace("?", "-")
        JobNameTextBox.Text = JobNameTextBox.Text.Replace("""", "-")
        JobNameTextBox.Text = JobNameTextBox.Text.Replace("*", "-")
        JobNameTextBox.Text = JobNameTextBox.Text.Replace("|", "-")

        Dim i As Integer

        ' An empty name leaves the form open and shows no message.
        If Not Me.JobNameTextBox.Text = "" Then
            ' Rows.Find searches the table's primary key, so a second job with the same cleaned
            ' name is refused before anything is written.
            If Database.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobNameTextBox.Text) Is Nothing Then
                Dim PostRow As DataRow
                PostRow = Database.JobsDataSet.JOBS_SCHEDULED.NewRow()
                PostRow("JOBNAME") = Me.JobNameTextBox.Text
                Dim JobDevice As String = ""
                ' Each folder is added after a ';', and the Remove below drops the first one:
                ' "\\a\x" and "\\b\y" give "\\a\x;\\b\y".
                For Each Item As String In Me.PathList.Items
                    JobDevice = JobDevice + ";" + Item
                Next
                JobDevice = JobDevice.Remove(0, 1)
                PostRow("JOBDEVICES") = JobDevice

                Dim AddPaths As String = ""
                For Each Item As String In Me.PathList.Items
                    ' Each folder loses its leading "\\", its '#' characters become '-', and the
                    ' result is appended to the destination with a dot: destination "\\nas\arch"
                    ' and folder "\\srv\data#1" give "\\nas\arch.srv\data-1".
                    AddPaths = AddPaths + ";" + Me.PathTextBox.Text + "." + Item.Remove(0, 2).Replace("#", "-")
                Next
                AddPaths = AddPaths.Remove(0, 1)
                PostRow("JOBPATHS") = AddPaths
                ' The bare destination root is stored as well, next to the per-folder paths built
                ' above.
                PostRow("JOBPATH") = Me.PathTextBox.Text

                PostRow("JSTRMINP") = Me.MaxVersionsBox.Value
                PostRow("JSTRMAXP") = Me.MonthsBox.Value
                PostRow("JSTRMAXR") = Me.RetentionDaysBox.Value
                PostRow("JSTRNLINC") = Me.IncludeSubfoldersBox.Checked
                PostRow("JSTRNODEL") = Me.ExcludeOthersBox.Checked
                ' JSTRNBNEXT is always 0 from this form, and JSTRNBPREV holds the all-files
                ' choice.
                PostRow("JSTRNBNEXT") = 0
                PostRow("JSTRNBPREV") = Me.AllFilesBox.Checked

                ' The mode is stored as 0 or 1 by exact item text; any other text leaves JSTRNBLEV
                ' unset on the new row.
                If ModeList.SelectedItem = "Post Next Available Window" Then
                    PostRow("JSTRNBLEV") = 0
                ElseIf ModeList.SelectedItem = "Post On Specfiec Date & Time" Then
                    PostRow("JSTRNBLEV") = 1
                End If

                ' Each archive type maps to a level number and a label, for example Balanced gives
                ' 1 and "Normal"; a selection matching none of these cases leaves both columns
                ' unset.
                Select Case ArchiveTypeList.SelectedItem
                    Case "Size is not an issue"
                        PostRow("JSTRNBREVFR") = 0
                        PostRow("JSTRNBREVTO") = "None"
                    Case "Balanced"
                        PostRow("JSTRNBREVFR") = 1
                        PostRow("JSTRNBREVTO") = "Normal"
                    Case "Local Private Network"
                        PostRow("JSTRNBREVFR") = 2
                        PostRow("JSTRNBREVTO") = "Fast"
                    Case "High Speed Network"
                        PostRow("JSTRNBREVFR") = 3
                        PostRow("JSTRNBREVTO") = "Maximum"
                    Case "Wan Network"
                        PostRow("JSTRNBREVFR") = 4
                        PostRow("JSTRNBREVTO") = "Ultra"
                End Select

                PostRow("JSTRPRIORITY") = PriorityBar.Value
                ' Every job saved here starts in the Waiting status.
                PostRow("JSTRSTATUS") = "Waiting"

                ' JSCHEDTYPE is 0 for once, 1 for weekly and 2 for monthly, and only the columns
                ' for that type are filled; if no radio is checked, no schedule column is set.
                If OnceRadio.Checked Then
                    PostRow("JSCHEDTYPE") = 0
                    PostRow("JSCHEDTIME") = StartTimePicker.Value
                    PostRow("JSCHEDDATE") = StartDatePicker.Value
                ElseIf WeeklyRadio.Checked Then
                    PostRow("JSCHEDTYPE") = 1
                    PostRow("JSCHEDTIME") = StartTimePicker.Value
                    ' Days are appended in the order the boxes are checked here, which puts Sunday
                    ' after Wednesday: Monday and Sunday give "Monday;Sunday". With no day
                    ' checked, the guard below skips the trim and an empty string is stored.
                    Dim Days As String = ""
                    If MondayBox.Checked Then
                        Days += ";Monday"
                    End If
                    If TuesdayBox.Checked Then
                        Days += ";Tuesday"
                    End If
                    If WednesdayBox.Checked Then
                        Days += ";Wednesday"
                    End If
                    If SundayBox.Checked Then
                        Days += ";Sunday"
                    End If
                    If ThursdayBox.Checked Then
                        Days += ";Thursday"
                    End If
                    If FridayBox.Checked Then
                        Days += ";Friday"
                    End If
                    If SaturdayBox.Checked Then
                        Days += ";Saturday"
                    End If
                    If Days <> "" Then
                        Days = Days.Remove(0, 1)
                    End If
                    PostRow("JSCHEDDAYS") = Days
                ElseIf MonthlyRadio.Checked Then
                    PostRow("JSCHEDTYPE") = 2
                    PostRow("JSCHEDTIME") = StartTimePicker.Value
                    ' First is stored as 0 and Last as 1; any other interval text leaves
                    ' JSCHEDINTERVAL unset.
                    If IntervalList.SelectedItem = "First" Then
                        PostRow("JSCHEDINTERVAL") = 0
                    ElseIf IntervalList.SelectedItem = "Last" Then
                        PostRow("JSCHEDINTERVAL") = 1
                    End If
                    ' Sunday is 0 through Saturday 6, the same numbering as .NET DayOfWeek.
                    Select Case WeekdayList.SelectedItem
                        Case "Sunday"
                            PostRow("JSCHEDWEEKDAY") = 0
                        Case "Monday"
                            PostRow("JSCHEDWEEKDAY") = 1
                        Case "Tuesday"
                            PostRow("JSCHEDWEEKDAY") = 2
                        Case "Wednesday"
                            PostRow("JSCHEDWEEKDAY") = 3
                        Case "Thursday"
                            PostRow("JSCHEDWEEKDAY") = 4
                        Case "Friday"
                            PostRow("JSCHEDWEEKDAY") = 5
                        Case "Saturday"
                            PostRow("JSCHEDWEEKDAY") = 6
                    End Select
                End If

                ' JSTRNBHOSTIP is always False and JRUNCOUNT always starts at 0 for a job created
                ' here.
                PostRow("JSTRNBHOSTIP") = False
                PostRow("JRUNCOUNT") = 0
                PostRow("JSTRREADONLY") = ReadOnlyBox.Checked

                ' Each grid row becomes address/type, joined with ';' with the leading separator
                ' removed: two rows give "a@x/T1;b@y/T2". With no rows, an empty string is stored.
                Dim Recipients As String = ""
                For Each Row As DataGridViewRow In RecipientsGrid.Rows
                    Recipients = Recipients & ";" & Row.Cells(0).Value & "/" & Row.Cells(1).Value
                Next
                If Recipients <> "" Then
                    Recipients = Recipients.Remove(0, 1)
                End If
                PostRow("JNOTIFY") = Recipients

                PostRow.EndEdit()
                ' Add puts the row in the table, Update sends the insert through
                ' ScheduledJobsAdapter, and AcceptChanges marks the row unchanged so a later
                ' Update will not insert it again.
                Database.JobsDataSet.JOBS_SCHEDULED.Rows.Add(PostRow)
                Database.ScheduledJobsAdapter.Update(Database.JobsDataSet.JOBS_SCHEDULED)
                Database.JobsDataSet.JOBS_SCHEDULED.AcceptChanges()

                ' Extension rows already held under this job name are marked deleted and written
                ' out first, so the stored extensions follow the list on screen instead of being
                ' added to old ones.
                For Each PostRow In Database.JobsDataSet.JOBEXTINST.Rows

                    If PostRow("JOBEXTINSTJOBNAME").Equals(Me.JobNameTextBox.Text) Then
                        PostRow.Delete()
                    End If

                Next
                Database.JobExtensionsAdapter.Update(Database.JobsDataSet.JOBEXTINST)
                Database.JobsDataSet.JOBEXTINST.AcceptChanges()

                For i = 0 To ExtensionsList.Items.Count - 1
                    ' Each list item becomes one JOBEXTINST row keyed by the job name, with the
                    ' item's CheckState as its checked value.
                    PostRow = Database.JobsDataSet.JOBEXTINST.NewRow()
                    PostRow("JOBEXTINSTJOBNAME") = Me.JobNameTextBox.Text
                    PostRow("JOBEXTINSTNAME") = ExtensionsList.Items.Item(i).ToString()
                    PostRow("JOBEXTINSTCHECKED") = ExtensionsList.GetItemCheckState(i)
                    Database.JobsDataSet.JOBEXTINST.Rows.Add(PostRow)
                    PostRow.EndEdit()
                Next
                ' One Update after the loop sends all the new extension rows; an empty list sends
                ' nothing and leaves the job with no extension rows.
                Database.JobExtensionsAdapter.Update(Database.JobsDataSet.JOBEXTINST)
                Database.JobsDataSet.JOBEXTINST.AcceptChanges()

                ' These confirmations appear only after both tables have been updated; an
                ' exception from either Update leaves this method before any message is shown.
                MessageBox.Show("The job has been saved.", "Job Saved",
                    MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Me.Close()
                MessageBox.Show("The job has been added to the schedule.", "Job Scheduled",
                    MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                Me.Close()

            Else
                ' Nothing is written for a duplicate name, and the form stays open so another name
                ' can be entered.
                MessageBox.Show("A job with this name already exists.", "Duplicate Job", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

#End Region

End Class
