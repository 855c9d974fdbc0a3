''' <summary>
''' Main window for viewing and changing the scheduled and running jobs held in one database. On
''' load it points every table adapter at the database path read from the registry, runs
''' DatabaseInitializer, starts RefreshTimer and checks the stored manager record. That check sets
''' ConcurrentJobs, which NewJobButton_Click later reads. Each timer tick refills JOBS_RUNNING and
''' JOBS_SCHEDULED and rebuilds the name, type and run-at texts of the jobs grid from the schedule
''' rows. Button and menu handlers act on the first selected grid row, finding its data row by the
''' key in a cell, and then either open another form with this form passed in, or change a flag or
''' delete the row and push the table through its adapter. The right-click handlers select the row
''' under the pointer first, so handlers that read SelectedRows act on that row.
''' </summary>
Public Class JobManagerForm
    Public Title As String = "0"
    ''' <summary>
    ''' Set by CheckManagerStatus from the third field of the decrypted manager record. While it is
    ''' 0, NewJobButton_Click refuses a new job once five schedule rows exist.
    ''' </summary>
    Public ConcurrentJobs As Integer = 0
    Public DefaultJobLimit As Integer = 5
    ''' <summary>
    ''' Compared against the fourth field of the manager record in CheckManagerStatus; a smaller
    ''' field value gives status 1 instead of 2.
    ''' </summary>
    Public CutoffTicks As Long = 634261042400000000
    ''' <summary>
    ''' Written by both MouseUp handlers, so it holds the row index from whichever grid was
    ''' right-clicked last, or 0 when the hit test missed.
    ''' </summary>
    Dim last_job_row As Integer

    Private Sub JobManagerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is a shared WinForms setting: it turns off, for every control in the process, the
        ' check that throws when a control is touched from a thread other than its creator.
        Control.CheckForIllegalCrossThreadCalls = False
        ' The default is used when the value or the key itself is missing.
        Dim database_file As String = If(My.Computer.Registry.GetValue(CW_Var.reg_soft_root, CW_Var.reg_database_path, CW_Var.reg_database_path_default), CW_Var.reg_database_path_default)
        ' All eight adapters get the same path here, before RefreshTimer starts, because its first
        ' tick fills through the running and scheduled adapters.
        Me.ExclusionsAdapter.Connection.ConnectionString = database_file
        Me.ExtensionsAdapter.Connection.ConnectionString = database_file
        Me.JobExtensionsAdapter.Connection.ConnectionString = database_file

        Me.RunningJobsAdapter.Connection.ConnectionString = database_file
        Me.ScheduledJobsAdapter.Connection.ConnectionString = database_file
        Me.SettingsAdapter.Connection.ConnectionString = database_file
        Me.PostJobTasksAdapter.Connection.ConnectionString = database_file
        Me.PreJobTasksAdapter.Connection.ConnectionString = database_file

        Dim saved_error As Exception
        Dim db_init As DatabaseInitializer = New DatabaseInitializer
        db_init.ConnectionString = database_file
        db_init.Data = Me
        ' The initializer reports failure by returning the exception instead of throwing, so
        ' Nothing means the database is usable; it receives this form through Data.
        saved_error = db_init.InitializeDatabase()
        If saved_error Is Nothing Then
            'CONNECTION SUCCEEDED
            RefreshTimer.Start()
            ' Status 0 means the decrypted record failed the product or instance match, 1 means it
            ' matched but its fourth field is below CutoffTicks, and 2 means both checks passed.
            ' Unlike a connection failure, none of these statuses closes the form; 0 and 1 only
            ' show a message.
            Select Case CheckManagerStatus()
                Case 0
                    MessageBox.Show(CW_Var.msg_errdbv2, CW_Var.msg_errdbv2_cap, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Case 1
                    'SHOW WARNING
                    MessageBox.Show(CW_Var.msg_errdbvc, CW_Var.msg_errdbvc_cap, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Case 2
                    'EVERYTHING ALIVE
            End Select
        Else
            'CONNECTION FAILED
            MessageBox.Show(CW_Var.msg_errdbnc1 & saved_error.Message, CW_Var.msg_errdbnc_cap, MessageBoxButtons.OK, MessageBoxIcon.Error)
            'CLOSE APPLICATION
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Both tables are refilled first. Then each grid row is matched back to its JOBS_SCHEDULED row
    ''' by the id cell, and the name, type and run-at cells are rewritten, so these texts are
    ''' rebuilt on every tick rather than stored.
    ''' </summary>
    Private Sub RefreshTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        ' The index is captured before Fill. With ClearBeforeFill the tables are emptied and
        ' reloaded, which resets the grid selection. It is restored at the end when it is still
        ' below Rows.Count.
        Dim selectedrow As Integer = 0
        If Me.JobsGrid.SelectedRows.Count <> 0 Then
            selectedrow = Me.JobsGrid.SelectedRows(0).Index
        End If


        'JOBS RUNNING
        Me.RunningJobsAdapter.Fill(Me.JobsDataSet.JOBS_RUNNING)

        'JOBS SCHEDULED
        Me.ScheduledJobsAdapter.Fill(Me.JobsDataSet.JOBS_SCHEDULED)

        For Each row As DataGridViewRow In Me.JobsGrid.Rows
            ' Rows.Find searches by the table's primary key, so the grid's id column must carry
            ' that key value.
            Dim tmp_row As DataRow = Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(row.Cells(CW_Var.column_jobs_sch_id).Value)
            ' For example, fields j = X, b = Y and a = Z give X, suffix a, Y, suffix b, Z, suffix
            ' c joined in that order.
            Dim job_name As String = tmp_row(CW_Var.db_a_jobs_schedule_j) & CW_Var.col_sch_name_suffix_a & tmp_row(CW_Var.db_a_jobs_schedule_b) & CW_Var.col_sch_name_suffix_b & tmp_row(CW_Var.db_a_jobs_schedule_a) & CW_Var.col_sch_name_suffix_c
            row.Cells(CW_Var.column_job_name).Value = job_name
            'Type
            If tmp_row(CW_Var.db_a_jobs_schedule_f) = 0 Then
                '0 = job
                row.Cells(CW_Var.column_JobType).Value = CW_Var.column_JobType_job
            ElseIf tmp_row(CW_Var.db_a_jobs_schedule_g) = 1 Then
                '1 = input
                row.Cells(CW_Var.column_JobType).Value = CW_Var.column_JobType_input
            End If

            ' Field e equal to 0 marks a one-off run, built from the date part of field d and the
            ' time of day of field k. Otherwise field h picks the recurrence: 1 is weekly and 2 is
            ' monthly. For any other h the run-at cell is not rewritten. Likewise the type cell is
            ' written only when f is 0 or g is 1.
            If tmp_row(CW_Var.db_a_jobs_schedule_e) = 0 Then
                'RUN DATE TIME
                row.Cells(CW_Var.column_RunAt).Value = CW_Var.column_RunAt_rundate & Date.Parse(tmp_row(CW_Var.db_a_jobs_schedule_d)).Date & " " & Date.Parse(tmp_row(CW_Var.db_a_jobs_schedule_k)).TimeOfDay.ToString

            ElseIf tmp_row(CW_Var.db_a_jobs_schedule_h) = 1 Then
                'WEEKLY
                Dim days As String
                ' Field i holds day numbers separated by semicolons. For example "1;3;5" appends
                ' column_run_day_1, _3 and _5 in that order. Tokens outside 0 to 6, including the
                ' empty token after a trailing semicolon, add nothing.
                Dim tmp_days As Array = tmp_row(CW_Var.db_a_jobs_schedule_i).ToString.Split(";"c)
                Dim i As Integer = 0
                days = ""
                While i < tmp_days.Length
                    Select Case tmp_days(i)
                        Case "0"
                            days = days & CW_Var.column_run_day_0
                        Case "1"
                            days = days & CW_Var.column_run_day_1
                        Case "2"
                            days = days & CW_Var.column_run_day_2
                        Case "3"
                            days = days & CW_Var.column_run_day_3
                        Case "4"
                            days = days & CW_Var.column_run_day_4
                        Case "5"
                            days = days & CW_Var.column_run_day_5
                        Case "6"
                            days = days & CW_Var.column_run_day_6
                    End Select

                    i = i + 1
                End While
                ' Date.Parse throws on text it cannot read, which would stop the rest of this
                ' tick, including the selection restore below.
                row.Cells(CW_Var.column_RunAt).Value = CW_Var.column_RunAt_run_at & Date.Parse(tmp_row(CW_Var.db_a_jobs_schedule_k)).TimeOfDay.ToString & CW_Var.column_RunAt_run_at_2 & days

            ElseIf tmp_row(CW_Var.db_a_jobs_schedule_h) = 2 Then
                'MONTHLY
                Dim date_a As String = ""
                Dim date_b As String = ""
                ' Field l equal to 0 gives the first position text. Otherwise field m equal to 1
                ' gives the second. If neither holds, date_a stays empty and only the separating
                ' space remains.
                If tmp_row(CW_Var.db_a_jobs_schedule_l) = 0 Then
                    date_a = CW_Var.column_RunAt_em_pos1
                ElseIf tmp_row(CW_Var.db_a_jobs_schedule_m) = 1 Then
                    date_a = CW_Var.column_RunAt_em_pos2
                End If

                ' Field n selects one weekday text for values 0 to 6; any other value leaves
                ' date_b empty.
                Select Case tmp_row(CW_Var.db_a_jobs_schedule_n)
                    Case 0 '0 = Monday
                        date_b = date_b & CW_Var.column_run_day_w1
                    Case 1
                        date_b = date_b & CW_Var.column_run_day_w2
                    Case 2
                        date_b = date_b & CW_Var.column_run_day_w3
                    Case 3
                        date_b = date_b & CW_Var.column_run_day_w4
                    Case 4
                        date_b = date_b & CW_Var.column_run_day_w5
                    Case 5
                        date_b = date_b & CW_Var.column_run_day_w6
                    Case 6
                        date_b = date_b & CW_Var.column_run_day_w7
                End Select
                ' For example, with l = 0 and n = 2 the cell reads em_1, the time of day, em_2,
                ' em_pos1, a space, w3 and em_3.
                row.Cells(CW_Var.column_RunAt).Value = CW_Var.column_RunAt_em_1 & Date.Parse(tmp_row(CW_Var.db_a_jobs_schedule_k)).TimeOfDay.ToString & CW_Var.column_RunAt_em_2 & date_a & " " & date_b & CW_Var.column_RunAt_em_3
            End If
        Next

        If Me.JobsGrid.SelectedRows.Count <> 0 AndAlso selectedrow < Me.JobsGrid.Rows.Count Then
            Me.JobsGrid.Rows(selectedrow).Selected = True
        End If
    End Sub

    Private Sub NewJobButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewJobButton.Click
        ' ConcurrentJobs stays 0 if CheckManagerStatus returned 0 early or the record's third
        ' field is 0. In that case five or more rows in JOBS_SCHEDULED, as of the last refill,
        ' block a new job. Any nonzero value lifts the limit.
        If ConcurrentJobs = 0 And Me.JobsDataSet.JOBS_SCHEDULED.Rows.Count >= 5 Then
            MessageBox.Show(CW_Var.msg_error_schjob_max, CW_Var.msg_error_schjob_max_cap, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim form As New NewJobForm
            ' The form is shown modeless with this form as owner_form, so the refresh timer keeps
            ' running while it is open.
            form.owner_form = Me
            form.Show()
        End If
    End Sub

    ''' <summary>
    ''' Cell 0 of the selected row holds the key used for Find. The row is looked up twice, once to
    ''' leave quietly when it has vanished since the last refill, and once to keep it.
    ''' </summary>
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        Dim has_child As Boolean = False
        If Me.JobsGrid.SelectedRows.Count > 0 Then
            If MessageBox.Show(CW_Var.msg_del_job_sch, CW_Var.msg_del_job_sch_cap, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                If Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(0).Value) Is Nothing Then
                    Exit Sub
                End If
                Dim schedule_row As DataRow = Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(0).Value)
                ' Only rows whose field f is 0 are checked for children. Any row whose field a
                ' equals this row's field c counts as one. For example, if this row's c is 7 and
                ' some row has a = 7, the delete is refused with a message.
                If schedule_row(CW_Var.db_a_jobs_schedule_f) = 0 Then
                    For Each row As DataRow In Me.JobsDataSet.JOBS_SCHEDULED.Rows
                        If row(CW_Var.db_a_jobs_schedule_a) = schedule_row(CW_Var.db_a_jobs_schedule_c) Then
                            has_child = True
                        End If
                    Next
                Else
                    has_child = False
                End If
                If has_child = True Then
                    MessageBox.Show(CW_Var.msg_err_job_sch_has_child, CW_Var.msg_err_job_sch_has_child_cap, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                ' Delete only marks the row. Update writes that deletion to the database through
                ' the adapter, and AcceptChanges then commits the local table.
                schedule_row.Delete()
                schedule_row.EndEdit()
                Me.ScheduledJobsAdapter.Update(Me.JobsDataSet.JOBS_SCHEDULED)
                Me.JobsDataSet.JOBS_SCHEDULED.AcceptChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Field db_a_schedule_jobinput picks the editor. 0 opens JobEditForm keyed by the id cell, 1
    ''' opens ScheduleEditForm keyed by the name cell, and any other value opens nothing.
    ''' </summary>
    Private Sub ViewJobButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewJobButton.Click
        If Me.JobsGrid.SelectedRows.Count <> 0 Then
            Dim tmp_row As DataRow = Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(CW_Var.column_jobs_scheduled_id).Value)
            If tmp_row(CW_Var.db_a_schedule_jobinput) = 0 Then
                Dim form As New JobEditForm
                form.Data = Me
                form.JobKey = Me.JobsGrid.SelectedRows(0).Cells(CW_Var.column_jobs_scheduled_id).Value
                form.Show()
            ElseIf tmp_row(CW_Var.db_a_schedule_jobinput) = 1 Then
                'Input Task
                Dim form As New ScheduleEditForm
                form.DataContext = Me
                form.JobKey = Me.JobsGrid.SelectedRows(0).Cells(CW_Var.column_jobs_scheduled_name).Value
                form.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The schedule row is kept: flag field o is set to True and saved at once, then the turned-off
    ''' message is shown.
    ''' </summary>
    Private Sub MarkCompleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkCompleteButton.Click
        If Me.JobsGrid.SelectedRows.Count > 0 Then
            If Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(0).Value) Is Nothing Then
                Exit Sub
            End If
            Dim schedule_row As DataRow = Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(0).Value)
            schedule_row(CW_Var.db_a_jobs_schedule_o) = True
            schedule_row.EndEdit()
            Me.ScheduledJobsAdapter.Update(Me.JobsDataSet.JOBS_SCHEDULED)
            Me.JobsDataSet.JOBS_SCHEDULED.AcceptChanges()

            MessageBox.Show(CW_Var.msg_job_sch_turned_off, CW_Var.msg_job_sch_turned_off_cap, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ViewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewButton.Click
        Dim form As New SettingsForm
        form.Database = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' Works on RunningGrid and JOBS_RUNNING, not the schedule table. Setting jobstatus to False
    ''' and saving it is this form's only way of stopping a run. The done message appears even when
    ''' no running row matched, for instance if the job left the table at the last refill.
    ''' </summary>
    Private Sub CancelRunButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelRunButton.Click
        If Me.RunningGrid.SelectedRows.Count <> 0 Then
            Dim tmp_row As DataRow = Me.JobsDataSet.JOBS_RUNNING.Rows.Find(Me.RunningGrid.SelectedRows(0).Cells(0).Value)
            If tmp_row IsNot Nothing Then
                tmp_row(CW_Var.db_b_JOBS_RUNNING_jobstatus) = False
                tmp_row.EndEdit()
                Me.RunningJobsAdapter.Update(Me.JobsDataSet.JOBS_RUNNING)
                Me.JobsDataSet.JOBS_RUNNING.AcceptChanges()
            End If
            MessageBox.Show(CW_Var.msg_stop_job_done, CW_Var.msg_stop_job_done_cap, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub HistoryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryButton.Click
        Dim form As New SettingsForm3
        form.Data = Me
        form.Show()
    End Sub

    Private Sub AddJobButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddJobButton.Click
        Dim form As New SettingsForm2
        form.Data = Me
        form.Show()
    End Sub

    Private Sub TaskListButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskListButton.Click
        Dim form As New ExtensionsForm
        form.Data = Me
        form.Show()
    End Sub

    Private Sub ExclusionsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExclusionsButton.Click
        Dim form As New JobTaskForm
        form.Data = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' Finds the manager record in SETTINGS by key, decrypts its value with TripleDesCipher and
    ''' splits it on "/". Field 0 is compared with the product id and field 1 with the instance
    ''' row's value. Field 2 is stored in ConcurrentJobs, and field 3 is compared with CutoffTicks.
    ''' </summary>
    Private Function CheckManagerStatus() As Integer
        'GET STATUS AND UID
        Dim status_rows As DataRow
        Dim tmp_ver_value As String
        status_rows = Me.JobsDataSet.SETTINGS.Rows.Find(CW_Var.db_manager_version)

        Dim dclass As TripleDesCipher = New TripleDesCipher
        tmp_ver_value = dclass.Decrypt(status_rows(CW_Var.db_v2_value))

        Dim manager_attributes() As String = tmp_ver_value.Split("/"c)
        status_rows = Me.JobsDataSet.SETTINGS.Rows.Find(CW_Var.db_instance_name)
        'UID
        If manager_attributes(0).ToString <> CW_Var.ver_product_uid Then
            CheckManagerStatus = 0
            Exit Function
        End If
        ' The comparison is as text against the value of the instance row found above. A mismatch
        ' also returns 0 with ConcurrentJobs unchanged.
        If status_rows(CW_Var.db_instance_value).ToString <> manager_attributes(1).ToString Then
            CheckManagerStatus = 0
            Exit Function
        End If
        'VERSION
        ConcurrentJobs = CInt(manager_attributes(2))
        ' Field 3 is a string compared with a Long, so Visual Basic converts it to a number, and
        ' text that is not numeric throws here. ConcurrentJobs is set before this test, so status
        ' 1 still applies the third field.
        If manager_attributes(3) < CutoffTicks Then
            'EXPIRED!
            CheckManagerStatus = 1
        Else
            CheckManagerStatus = 2
        End If

    End Function

    Private Sub PreJobButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreJobButton.Click
        Dim form As New SettingsForm4
        form.Store = Me
        form.Show()
    End Sub

    Private Sub SettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsButton.Click
        Dim form As New ExclusionsForm
        form.Data = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' Branches like ViewJobButton_Click, but the Find key comes from the default_jobs_scheduled_id
    ''' column while the editor key still comes from column_jobs_scheduled_id.
    ''' </summary>
    Private Sub JobsGrid_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles JobsGrid.CellContentDoubleClick
        If Me.JobsGrid.SelectedRows.Count > 0 Then
            Dim tmp_row As DataRow = Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(CW_Var.default_jobs_scheduled_id).Value)
            If tmp_row(CW_Var.db_a_schedule_jobinput) = 0 Then
                Dim form As New JobEditForm
                form.Data = Me
                form.JobKey = Me.JobsGrid.SelectedRows(0).Cells(CW_Var.column_jobs_scheduled_id).Value
                form.Show()
            ElseIf tmp_row(CW_Var.db_a_schedule_jobinput) = 1 Then
                'Input Task
                Dim form As New ScheduleEditForm
                form.DataContext = Me
                form.JobKey = Me.JobsGrid.SelectedRows(0).Cells(CW_Var.column_jobs_scheduled_name).Value
                form.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes only the selected row's id cell as NamePrefix; the opened form gets no reference to
    ''' this one.
    ''' </summary>
    Private Sub NoteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoteButton.Click
        If Me.JobsGrid.SelectedRows.Count > 0 Then
            Dim form As New ArchiveBrowserForm
            form.NamePrefix = Me.JobsGrid.SelectedRows(0).Cells(CW_Var.column_jobs_scheduled_id).Value
            form.Show()
        End If
    End Sub

    ''' <summary>
    ''' Repeats DeleteButton_Click step for step: the same confirmation text, the same parent and
    ''' child test on fields f, a and c, and the same delete, update and commit order.
    ''' </summary>
    Private Sub MarkDoneMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkDoneMenuItem.Click
        Dim has_child As Boolean = False
        If Me.JobsGrid.SelectedRows.Count > 0 Then
            If MessageBox.Show(CW_Var.msg_del_job_sch, CW_Var.msg_del_job_sch_cap, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                If Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(0).Value) Is Nothing Then
                    Exit Sub
                End If
                Dim schedule_row As DataRow = Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(0).Value)
                If schedule_row(CW_Var.db_a_jobs_schedule_f) = 0 Then
                    For Each row As DataRow In Me.JobsDataSet.JOBS_SCHEDULED.Rows
                        If row(CW_Var.db_a_jobs_schedule_a) = schedule_row(CW_Var.db_a_jobs_schedule_c) Then
                            has_child = True
                        End If
                    Next
                Else
                    has_child = False
                End If
                If has_child = True Then
                    MessageBox.Show(CW_Var.msg_err_job_sch_has_child, CW_Var.msg_err_job_sch_has_child_cap, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If

                schedule_row.Delete()
                schedule_row.EndEdit()
                Me.ScheduledJobsAdapter.Update(Me.JobsDataSet.JOBS_SCHEDULED)
                Me.JobsDataSet.JOBS_SCHEDULED.AcceptChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same branching as ViewJobButton_Click, reading the same cells.
    ''' </summary>
    Private Sub ViewMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewMenuItem.Click
        If Me.JobsGrid.SelectedRows.Count <> 0 Then
            Dim tmp_row As DataRow = Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(CW_Var.column_jobs_scheduled_id).Value)
            If tmp_row(CW_Var.db_a_schedule_jobinput) = 0 Then
                Dim form As New JobEditForm
                form.Data = Me
                form.JobKey = Me.JobsGrid.SelectedRows(0).Cells(CW_Var.column_jobs_scheduled_id).Value
                form.Show()
            ElseIf tmp_row(CW_Var.db_a_schedule_jobinput) = 1 Then
                'Input Task
                Dim form As New ScheduleEditForm
                form.DataContext = Me
                form.JobKey = Me.JobsGrid.SelectedRows(0).Cells(CW_Var.column_jobs_scheduled_name).Value
                form.Show()
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler deletes nothing. It sets flag field q to True on the schedule row, saves it and
    ''' shows the one-cycle message, so the row stays in the grid.
    ''' </summary>
    Private Sub DeleteMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteMenuItem.Click
        If Me.JobsGrid.SelectedRows.Count > 0 Then
            If Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(0).Value) Is Nothing Then
                Exit Sub
            End If
            Dim tmp_row As DataRow = Me.JobsDataSet.JOBS_SCHEDULED.Rows.Find(Me.JobsGrid.SelectedRows(0).Cells(0).Value)
            tmp_row(CW_Var.db_a_jobs_schedule_q) = True
            tmp_row.EndEdit()
            Me.ScheduledJobsAdapter.Update(Me.JobsDataSet.JOBS_SCHEDULED)
            Me.JobsDataSet.JOBS_SCHEDULED.AcceptChanges()

            MessageBox.Show(CW_Var.msg_one_cycle_en, CW_Var.msg_one_cycle_en_cap, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Same as NoteButton_Click: the id cell goes to ArchiveBrowserForm as NamePrefix.
    ''' </summary>
    Private Sub ReleaseMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReleaseMenuItem.Click
        If Me.JobsGrid.SelectedRows.Count > 0 Then
            Dim form As New ArchiveBrowserForm
            form.NamePrefix = Me.JobsGrid.SelectedRows(0).Cells(CW_Var.column_jobs_scheduled_id).Value
            form.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same as CancelRunButton_Click: jobstatus is cleared on the matching JOBS_RUNNING row and
    ''' saved, and the message is shown whether or not a row matched.
    ''' </summary>
    Private Sub ReleaseRunningMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReleaseRunningMenuItem.Click
        If Me.RunningGrid.SelectedRows.Count <> 0 Then
            Dim tmp_row As DataRow = Me.JobsDataSet.JOBS_RUNNING.Rows.Find(Me.RunningGrid.SelectedRows(0).Cells(0).Value)
            If tmp_row IsNot Nothing Then
                tmp_row(CW_Var.db_b_JOBS_RUNNING_jobstatus) = False
                tmp_row.EndEdit()
                Me.RunningJobsAdapter.Update(Me.JobsDataSet.JOBS_RUNNING)
                Me.JobsDataSet.JOBS_RUNNING.AcceptChanges()
            End If
            MessageBox.Show(CW_Var.msg_stop_job_done, CW_Var.msg_stop_job_done_cap, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Only a right click selects the row under the pointer, so menu items that read SelectedRows
    ''' act on the row that was clicked; left clicks are left to the grid.
    ''' </summary>
    Private Sub JobsGrid_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles JobsGrid.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            last_job_row = SelectRowAtPoint(Me.JobsGrid, e)
        End If
    End Sub

    Private Sub RunningGrid_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RunningGrid.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            last_job_row = SelectRowAtPoint(Me.RunningGrid, e)
        End If
    End Sub

    ''' <summary>
    ''' HitTest gives RowIndex -1 over headers or empty space. Rows(-1) then throws, and the Catch
    ''' returns 0 without changing the selection. On a hit the row is marked selected and its index
    ''' returned, so a result of 0 can mean either row 0 or a miss.
    ''' </summary>
    Public Function SelectRowAtPoint(ByRef dbg As DataGridView, ByVal e As MouseEventArgs) As Integer
        Dim check As Integer = 0
        Try
            Dim hti As DataGridView.HitTestInfo = dbg.HitTest(e.X, e.Y)
            dbg.Rows(hti.RowIndex).Selected = True
            Return hti.RowIndex
        Catch ex As Exception
            Return check
        End Try
    End Function
End Class
