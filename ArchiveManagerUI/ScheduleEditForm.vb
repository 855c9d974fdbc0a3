' Loads one scheduled backup job, found by JobKey in the JOBS_SCHEDULED table of the DataContext
' form's dataset, into the editing controls, lets the user change it, and writes it back. The
' caller must set DataContext and JobKey before showing the form, because the Load handler reads
' the row straight away. Radio-button and checkbox handlers enable only the controls that belong
' to the chosen schedule mode. Submit checks the source folder, copies the control values into the
' same row, rebuilds the semicolon-joined weekday and e-mail strings that load_data_for_edit
' splits apart, saves through ScheduledJobsAdapter and closes.
Public Partial Class ScheduleEditForm
    Public DataContext As JobManagerForm
    Public JobKey As String = ""
    Private startLoad As Boolean = True

    Private Sub Jobs_shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Selecting the first recipient type here guarantees AddMailValue finds a SelectedItem;
        ' calling ToString on Nothing would throw.
        TypeListBox.SelectedIndex = 0
        load_data_for_edit()
        startLoad = False
    End Sub

    Private Sub load_data_for_edit()
        ' Rows.Find looks up the primary key and returns Nothing when JobKey matches no row, so
        ' JobKey must name an existing job or the next line fails.
        Dim R As DataRow = (DataContext.JobsDataSet.JOBS_SCHEDULED.Rows.Find(JobKey))
        PathTextBox.Text() = R(fJOB_SPOOTSOURCE_FOLDER)
        ' An empty stored folder means the job has no source path; checking NoPathCheckBox also
        ' raises its CheckedChanged handler, which keeps the text box disabled.
        If R(fJOB_SPOOTSOURCE_FOLDER).Equals("") Then
            PathTextBox.Enabled = False
            NoPathCheckBox.Checked = True
        End If
        Me.Text = mjeditFormText & R(fJOB_ID)
        DayUpDown.Value = R(fJOB_TIME_BACKUP_DELETED_HOUR)
        MonthUpDown.Value = R(fJOB_TIME_BACKUP_DELETED_DAY)
        YearUpDown.Value = R(fJOB_TIME_BACKUP_DELETED_MINUTE)
        LevelTrackBar.Value = R(fJOB_PRIORITY_PERFORM)
        TimePicker.Value = R(fJOB_START_TIME_BACKUP)
        ' Stored codes 0, 1 and 2 pick the daily, weekly and period radio buttons. Checking one
        ' button raises CheckedChanged on the button it unchecks as well, so the handlers below
        ' enable and disable the matching controls. Any other code leaves the designer's default
        ' selection.
        If R(fJOB_TYPE_PERFORMANCE) = 0 Then
            DailyRadioButton.Checked = True
            StartDatePicker.Value = R(fJOB_START_DATE)
            ' Index 0 is preselected in both lists so the period controls hold a value if the user
            ' later switches to period mode.
            ModeListBox.SelectedIndex = 0
            PeriodListBox.SelectedIndex = 0
        ElseIf R(fJOB_TYPE_PERFORMANCE) = 1 Then
            WeeklyRadioButton.Checked = True
            Dim alSub() As String
            Dim ss As String = R(fJOB_DETAIL_DAY).ToString
            ' The weekday field is a list of weekday codes joined by ";", the same format Submit
            ' builds. A piece that matches no weekday code, such as an empty string from an empty
            ' field, checks no box.
            alSub = ss.Split(CChar(";"))
            For i As Integer = 0 To alSub.Count - 1
                Dim s As String = alSub(i)
                If s = CStr(form.enumWeekdays.Monday) Then
                    MondayCheckBox.Checked = True
                ElseIf s = CStr(form.enumWeekdays.Tuesday) Then
                    TuesdayCheckBox.Checked = True
                ElseIf s = CStr(form.enumWeekdays.Wednesday) Then
                    WednesdayCheckBox.Checked = True
                ElseIf s = CStr(form.enumWeekdays.Thursday) Then
                    ThursdayCheckBox.Checked = True
                ElseIf s = CStr(form.enumWeekdays.Friday) Then
                    FridayCheckBox.Checked = True
                ElseIf s = CStr(form.enumWeekdays.Saturday) Then
                    SaturdayCheckBox.Checked = True
                ElseIf s = CStr(form.enumWeekdays.Sunday) Then
                    SundayCheckBox.Checked = True
                End If
            Next
            ModeListBox.SelectedIndex = 0
            PeriodListBox.SelectedIndex = 0
        ElseIf R(fJOB_TYPE_PERFORMANCE) = 2 Then
            PeriodRadioButton.Checked = True
            ' Both stored codes are turned back into list items. A code that matches no case
            ' leaves that list's selection as it was.
            Select Case R(fJOB_COUNTING_INTERVAL)
                Case CInt(form.enumCounting_Interval.Years)
                    PeriodListBox.SelectedItem = descriptionYears
                Case CInt(form.enumCounting_Interval.Months)
                    PeriodListBox.SelectedItem = descriptionMonths
                Case CInt(form.enumCounting_Interval.Weeks)
                    PeriodListBox.SelectedItem = descriptionWeeks
                Case CInt(form.enumCounting_Interval.Days)
                    PeriodListBox.SelectedItem = descriptionDays
                Case CInt(form.enumCounting_Interval.Hours)
                    PeriodListBox.SelectedItem = descriptionHours
                Case CInt(form.enumCounting_Interval.Minutes)
                    PeriodListBox.SelectedItem = descriptionMinutes
                Case CInt(form.enumCounting_Interval.Seconds)
                    PeriodListBox.SelectedItem = descriptionSeconds
            End Select
            Select Case R(fJOB_MINUTES_OR_HOURS)
                Case CInt(form.enumMinutes_or_hours.Hours)
                    ModeListBox.SelectedItem = descriptionHours
                Case CInt(form.enumMinutes_or_hours.Minutes)
                    ModeListBox.SelectedItem = "minutes"
            End Select
        End If
        If Not R(fJOB_EMAIL).ToString.Equals("") Then
            Dim alSub() As String
            Dim ss As String = R(fJOB_EMAIL).ToString
            ' Recipients are stored as "address/type" pairs joined by ";". For example,
            ' "a@x/To;b@y/Cc" adds two grid rows, ("a@x","To") and ("b@y","Cc").
            alSub = ss.Split(CChar(";"))
            For Each s As String In alSub
                Dim ais() As String
                ais = s.Split(CChar("/"))
                EntriesGrid.Rows.Add(ais(0), ais(1))
            Next
        End If
    End Sub

    Private Sub SelectSpoot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        If FolderDialog.ShowDialog = DialogResult.OK Then
            If Not FolderDialog.SelectedPath Is Nothing Then
                ' IndexOf(...) <> 0 rejects any path that does not begin with "normal"
                ' (case-sensitive) and shows a warning. An accepted path is stored in lower case.
                If FolderDialog.SelectedPath.IndexOf("normal") <> 0 Then
                    MessageBox.Show(folderProjblem, msgboxEroimeGreshka, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Else
                    PathTextBox.Text = FolderDialog.SelectedPath.ToLower()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the period mode uses the two list boxes, so they are enabled only while
    ''' PeriodRadioButton is checked.
    ''' </summary>
    Private Sub ChooseMailType(ByVal sender As Object, ByVal e As System.EventArgs) Handles PeriodRadioButton.CheckedChanged
        If PeriodRadioButton.Checked Then
            PeriodListBox.Enabled = True
            ModeListBox.Enabled = True
        Else
            PeriodListBox.Enabled = False
            ModeListBox.Enabled = False
        End If
    End Sub

    Private Sub ChoiceType(ByVal sender As Object, ByVal e As System.EventArgs) Handles WeeklyRadioButton.CheckedChanged
        If WeeklyRadioButton.Checked Then
            MondayCheckBox.Enabled = True
            TuesdayCheckBox.Enabled = True
            WednesdayCheckBox.Enabled = True
            ThursdayCheckBox.Enabled = True
            FridayCheckBox.Enabled = True
            SaturdayCheckBox.Enabled = True
            SundayCheckBox.Enabled = True
        Else
            MondayCheckBox.Enabled = False
            TuesdayCheckBox.Enabled = False
            WednesdayCheckBox.Enabled = False
            ThursdayCheckBox.Enabled = False
            FridayCheckBox.Enabled = False
            SaturdayCheckBox.Enabled = False
            SundayCheckBox.Enabled = False
        End If
    End Sub

    Private Sub ChoiceTypeDayOrDifference(ByVal sender As Object, ByVal e As System.EventArgs) Handles DailyRadioButton.CheckedChanged
        If DailyRadioButton.Checked Then
            StartDatePicker.Enabled = True
        Else
            StartDatePicker.Enabled = False
        End If
    End Sub

    Private Sub AddMailValue(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' Not binds to the comparison, so an address is added only when it is non-empty and
        ' contains "@". "user@host" is added; "userhost" is ignored. And evaluates both sides,
        ' which is harmless here.
        If Not AddressTextBox.Text() = "" And AddressTextBox.Text.IndexOf("@") > -1 Then
            EntriesGrid.Rows.Add(AddressTextBox.Text, TypeListBox.SelectedItem.ToString)
        End If
    End Sub

    Private Sub DeleteItemMailValue(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        ' A row is removed only when exactly one is selected; with none or several selected,
        ' nothing happens.
        If EntriesGrid.SelectedRows.Count = 1 Then
            EntriesGrid.Rows.Remove(EntriesGrid.SelectedRows(0))
        End If
    End Sub
    Private Sub Submit(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim flagNaOprgramata As Boolean = True
        ' A path is required only while NoPathCheckBox is unchecked. It must then be non-empty and
        ' name an existing directory, or the flag turns False and the save is refused.
        If NoPathCheckBox.Checked.Equals(False) Then
            If PathTextBox.Text.Equals("") Then
                flagNaOprgramata = False
            ElseIf My.Computer.FileSystem.DirectoryExists(PathTextBox.Text) = False Then
                flagNaOprgramata = False
            End If
        End If
        If flagNaOprgramata.Equals(True) Then
            Dim Red As DataRow = (DataContext.JobsDataSet.JOBS_SCHEDULED.Rows.Find(JobKey))
            ' With no path, both folder columns are cleared; otherwise both receive the same text.
            If NoPathCheckBox.Checked.Equals(True) Then
                Red(fJOB_SPOOTSOURCE_FOLDER) = ""
                Red(fJOB_SPOOTSOURCE_FOLDER_ORIGEN) = ""
            Else
                Red(fJOB_SPOOTSOURCE_FOLDER) = PathTextBox.Text
                Red(fJOB_SPOOTSOURCE_FOLDER_ORIGEN) = PathTextBox.Text
            End If

            Red(fJOB_TIME_BACKUP_DELETED_HOUR) = DayUpDown.Value
            Red(fJOB_TIME_BACKUP_DELETED_DAY) = MonthUpDown.Value
            Red(fJOB_TIME_BACKUP_DELETED_MINUTE) = YearUpDown.Value
            Red(fJOB_PRIORITY_PERFORM) = LevelTrackBar.Value
            ' Every save sets the backup type to jobTypeCopy, whatever was stored before.
            Red(fJOB_BACKUP_TYPE) = jobTypeCopy
            ' Each mode writes only its own columns. For example, a weekly save leaves the stored
            ' start date unchanged, and a daily save leaves the weekday list unchanged.
            If DailyRadioButton.Checked Then
                Red(fJOB_TYPE_PERFORMANCE) = CInt(form.enumTypeJob.Time)
                Red(fJOB_START_TIME_BACKUP) = TimePicker.Value
                Red(fJOB_START_DATE) = StartDatePicker.Value
            ElseIf WeeklyRadioButton.Checked Then
                Red(fJOB_TYPE_PERFORMANCE) = CInt(form.enumTypeJob.Weekday)
                Red(fJOB_START_TIME_BACKUP) = TimePicker.Value
                Dim ss As String = ""
                ' Each checked day appends ";" and its code, so the string always starts with a
                ' separator. Checking Monday and Friday gives ";<Mon>;<Fri>", and the Remove below
                ' trims it to "<Mon>;<Fri>". With no day checked it stays "".
                If MondayCheckBox.Checked Then
                    ss &= ";" & CInt(form.enumWeekdays.Monday)
                End If
                If TuesdayCheckBox.Checked Then
                    ss &= ";" & CInt(form.enumWeekdays.Tuesday)
                End If
                If WednesdayCheckBox.Checked Then
                    ss &= ";" & CInt(form.enumWeekdays.Wednesday)
                End If
                If ThursdayCheckBox.Checked Then
                    ss &= ";" & CInt(form.enumWeekdays.Thursday)
                End If
                If FridayCheckBox.Checked Then
                    ss &= ";" & CInt(form.enumWeekdays.Friday)
                End If
                If SaturdayCheckBox.Checked Then
                    ss &= ";" & CInt(form.enumWeekdays.Saturday)
                End If
                If SundayCheckBox.Checked Then
                    ss &= ";" & CInt(form.enumWeekdays.Sunday)
                End If
                If Not ss = "" Then
                    ss = ss.Remove(0, 1)
                End If
                Red(fJOB_DETAIL_DAY) = ss
            ElseIf PeriodRadioButton.Checked Then
                Red(fJOB_TYPE_PERFORMANCE) = CInt(form.enumTypeJob.Interval)
                Red(fJOB_START_TIME_BACKUP) = TimePicker.Value
                ' If ModeListBox holds neither description, the minutes-or-hours column keeps its
                ' previous value.
                If ModeListBox.SelectedItem = descriptionHours Then
                    Red(fJOB_MINUTES_OR_HOURS) = CInt(form.enumMinutes_or_hours.Hours)
                ElseIf ModeListBox.SelectedItem = descriptionMinutes Then
                    Red(fJOB_MINUTES_OR_HOURS) = CInt(form.enumMinutes_or_hours.Minutes)
                End If
                Select Case PeriodListBox.SelectedItem
                    Case descriptionYears
                        Red(fJOB_COUNTING_INTERVAL) = CInt(form.enumCounting_Interval.Years)
                    Case descriptionMonths
                        Red(fJOB_COUNTING_INTERVAL) = CInt(form.enumCounting_Interval.Months)
                    Case descriptionWeeks
                        Red(fJOB_COUNTING_INTERVAL) = CInt(form.enumCounting_Interval.Weeks)
                    Case descriptionDays
                        Red(fJOB_COUNTING_INTERVAL) = CInt(form.enumCounting_Interval.Days)
                    Case descriptionHours
                        Red(fJOB_COUNTING_INTERVAL) = CInt(form.enumCounting_Interval.Hours)
                    Case descriptionMinutes
                        Red(fJOB_COUNTING_INTERVAL) = CInt(form.enumCounting_Interval.Minutes)
                    Case descriptionSeconds
                        Red(fJOB_COUNTING_INTERVAL) = CInt(form.enumCounting_Interval.Seconds)
                End Select
            End If
            ' Saving the schedule resets the in-progress flag and the performed-once counter.
            Red(fJOB_IN_PROGRESS) = False
            Red(fJOB_PERFORMED_ONCE) = 0
            Dim input As String = ""
            ' Rebuilds the "address/type" list that load_data_for_edit parses, using the same
            ' leading-separator trim as the weekday string.
            For Each Red1 As DataGridViewRow In EntriesGrid.Rows
                input &= ";" & Red1.Cells(0).Value & "/" & Red1.Cells(1).Value
            Next
            If Not input = "" Then
                input = input.Remove(0, 1)
            End If
            Red(fJOB_EMAIL) = input
            ' EndEdit commits the pending column changes before the adapter sends the table's
            ' changed rows to the database. AcceptChanges then marks the rows unchanged, so a
            ' later Update does not send them again.
            Red.EndEdit()
            DataContext.ScheduledJobsAdapter.Update(DataContext.JobsDataSet.JOBS_SCHEDULED)
            DataContext.JobsDataSet.JOBS_SCHEDULED.AcceptChanges()
            MessageBox.Show(sucessUpdate, sucessStr, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Else
            MessageBox.Show(defaultDirection, errorPerformed, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Closes without saving. Values already typed into the controls are discarded because the row
    ''' is written only in Submit.
    ''' </summary>
    Private Sub Cancel(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoPathCheckBox.CheckedChanged
        ' Toggling the checkbox only enables or disables the text box. The typed path is kept, and
        ' Submit ignores it while the box is checked.
        If NoPathCheckBox.Checked.Equals(True) Then
            PathTextBox.Enabled = False
        Else
            PathTextBox.Enabled = True
        End If
    End Sub
End Class
