''' <summary>
''' Edits one row of the JOBS_SCHEDULED table held by the owning JobManagerForm. The caller must set
''' Data and JobKey before the form loads, because Load finds the row by JobKey and fills every
''' control from it. The event handlers then let the user change items, retention counts, the
''' schedule and recipients, and they keep only the controls of the chosen schedule mode enabled.
''' OkButton_Click finds the same row again, writes the controls back as values and ";"-joined
''' strings, pushes the table through ScheduledJobsAdapter and accepts the changes. CancelButton
''' closes the form without touching the row.
''' </summary>
Public Class JobEditForm

    ''' <summary>
    ''' Owning manager form, which supplies JobsDataSet and ScheduledJobsAdapter; it must be set
    ''' before the form is shown, since LoadJob uses it at once.
    ''' </summary>
    Public Data As JobManagerForm
    ''' <summary>
    ''' Primary key of the job row being edited; Rows.Find returns Nothing for a key that is not in
    ''' the table, and the first column read in LoadJob then fails.
    ''' </summary>
    Public JobKey As String = ""
    ''' <summary>
    ''' Stays True while LoadJob assigns control values, so ValueChanged handlers fired by those
    ''' assignments (LimitUpDown's prompt) do not reach the user.
    ''' </summary>
    Dim loading As Boolean = True

    Private Sub JobEditForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        LoadJob()
        ' AddRecipientButton_Click calls SelectedItem.ToString on this list, so it needs a
        ' selection before the user can add a recipient.
        RecipientTypeList.SelectedIndex = 0
        ' Cleared only after loading, so from here on only user edits trigger the limit prompt.
        loading = False
    End Sub

    Private Sub LoadJob()
        Dim row As DataRow = Data.JobsDataSet.JOBS_SCHEDULED.Rows.Find(JobKey)
        Text = Decryptor.ᤔ & row(Decryptor.ᤖ)

        ' Items are stored as one ";"-joined string. Empty entries, as from an empty value, are
        ' skipped.
        Dim items As String() = row(Decryptor.ᤀ).ToString.Split(";"c)
        ' Blank entries are dropped, so "a;;b" yields the two items a and b, and an empty column
        ' yields none.
        For Each item As String In items
            If item <> "" Then ItemsList.Items.Add(item)
        Next


        ' NumericUpDown.Value throws if the stored number lies outside the control's
        ' Minimum..Maximum range.
        DayUpDown.Value = row(Decryptor.ᤚ)
        MonthUpDown.Value = row(Decryptor.ᤙ)
        LimitUpDown.Value = row(Decryptor.ᤞ)
        LogCheck.Checked = row(Decryptor.nf)
        ' Index 1 or 0 is chosen by the stored flags; if neither test matches, StatusList keeps
        ' its designer selection.
        If row(Decryptor.nh) = True Then
            StatusList.SelectedIndex = 1
        ElseIf row(Decryptor.nj) = False Then
            StatusList.SelectedIndex = 0
        End If

        ' Period codes 0 to 4 select matching PeriodList entries; codes 2 to 4 also disable the
        ' list, so the user cannot pick another period for those jobs.
        Select Case row(Decryptor.nl)
            Case 0 : PeriodList.SelectedItem = Decryptor.nn
            Case 1 : PeriodList.SelectedItem = Decryptor.np
            Case 2 : PeriodList.SelectedItem = Decryptor.nr : PeriodList.Enabled = False
            Case 3 : PeriodList.SelectedItem = Decryptor.nt : PeriodList.Enabled = False
            Case 4 : PeriodList.SelectedItem = Decryptor.nv : PeriodList.Enabled = False
        End Select


        ReminderCheck.Checked = row(Decryptor.nx)


        ' Codes 0 to 3 of this column also assign PeriodList.SelectedItem, replacing whatever the
        ' period block above selected.
        Select Case row(Decryptor.nz)
            Case 0 : PeriodList.SelectedItem = Decryptor.ob
            Case 1 : PeriodList.SelectedItem = Decryptor.od
            Case 2 : PeriodList.SelectedItem = Decryptor.of
            Case 3 : PeriodList.SelectedItem = Decryptor.oh
        End Select

        ActiveCheck.Checked = row(Decryptor.ᥘ)
        LevelTrackBar.Value = row(Decryptor.ok)
        TimePicker.Value = row(Decryptor.ol)
        LockDetailsCheck.Checked = row(Decryptor.ᥒ)
        ' Schedule type 0 is daily, 1 weekly and 2 monthly; checking a radio fires its
        ' CheckedChanged handler, which enables that mode's controls.
        If row(Decryptor.ᥔ) = 0 Then
            DailyRadio.Checked = True
            StartDatePicker.Value = row(Decryptor.ᥖ)
            ' Gives the monthly lists a starting selection even though they stay disabled in daily
            ' mode.
            OrdinalList.SelectedIndex = 0
            MonthDayList.SelectedIndex = 0
        ElseIf row(Decryptor.om) = 1 Then
            WeeklyRadio.Checked = True
            ' Day codes are stored as a ";"-joined list, e.g. "1;3" checks Monday and Wednesday;
            ' each string entry is converted for comparison with the integer cases, so a
            ' non-numeric entry fails the conversion.
            Dim days As String() = row(Decryptor.ᥚ).ToString.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim dayIndex As Integer = 0
            ' An empty day list gives zero entries and the loop body never runs.
            Do Until dayIndex = days.Count
                Select Case days(dayIndex)
                    Case 0 : SundayCheck.Checked = True
                    Case 1 : MondayCheck.Checked = True
                    Case 2 : TuesdayCheck.Checked = True
                    Case 3 : WednesdayCheck.Checked = True
                    Case 4 : ThursdayCheck.Checked = True
                    Case 5 : FridayCheck.Checked = True
                    Case 6 : SaturdayCheck.Checked = True
                End Select
                dayIndex += 1
            Loop
            OrdinalList.SelectedIndex = 0
            MonthDayList.SelectedIndex = 0
        ElseIf row(Decryptor.ᥙ) = 2 Then
            MonthlyRadio.Checked = True
            ' For monthly jobs a weekday code 0 to 6 selects the MonthDayList entry, and a
            ' separate code 0 or 1 selects the OrdinalList entry.
            Select Case row(Decryptor.ᥞ)
                Case 0 : MonthDayList.SelectedItem = Decryptor.ᥠ
                Case 1 : MonthDayList.SelectedItem = Decryptor.ᥢ
                Case 2 : MonthDayList.SelectedItem = Decryptor.ᥤ
                Case 3 : MonthDayList.SelectedItem = Decryptor.ᥦ
                Case 4 : MonthDayList.SelectedItem = Decryptor.ᥨ
                Case 5 : MonthDayList.SelectedItem = Decryptor.ᥪ
                Case 6 : MonthDayList.SelectedItem = Decryptor.ᥬ
            End Select
            Select Case row(Decryptor.op)
                Case 0 : OrdinalList.SelectedItem = Decryptor.ᥰ
                Case 1 : OrdinalList.SelectedItem = Decryptor.ᥲ
            End Select
        End If

        ' Recipients are stored as "address/type" pairs joined by ";", e.g. "a@x/A;b@y/B" gives
        ' two grid rows; an entry without "/" makes parts(1) throw.
        If Not row(Decryptor.ᙂᙂ).ToString.Equals("") Then
            Dim recipients As String() = row(Decryptor.ᙄᙂ).ToString.Split(";"c)
            For Each recipient As String In recipients
                Dim parts As String() = recipient.Split("/"c)
                RecipientsGrid.Rows.Add(parts(0), parts(1))
            Next
        End If

    End Sub

    Private Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click
        ' Empty input is ignored; text that does not begin exactly with the Decryptor.ᙆᙂ prefix
        ' (IndexOf must be 0) gets a warning and is not added.
        If NewItemBox.Text <> "" Then
            If NewItemBox.Text.IndexOf(Decryptor.ᙆᙂ) <> 0 Then
                MessageBox.Show(Decryptor.ᙈᙂ, Decryptor.ᙊᙂ, MessageBoxButtons.OK, MessageBoxIcon.Warning) : Exit Sub
            End If
            Dim found As Boolean = False
            ' The input is lowercased before the comparison and before it is stored; a match shows
            ' a warning instead of adding a duplicate.
            For Each listItem As String In ItemsList.Items
                If listItem = NewItemBox.Text.ToLower Then
                    found = True
                End If
            Next
            If found = False Then
                ItemsList.Items.Add(NewItemBox.Text.ToLower)
            Else
                MessageBox.Show(Decryptor.ᙘᙂ, Decryptor.ᙎᙂ, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Private Sub BrowseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        If FolderDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only fills the text box; the path still has to go through AddButton_Click and its
            ' checks.
            If FolderDialog.SelectedPath IsNot Nothing Then
                NewItemBox.Text = FolderDialog.SelectedPath
            End If
        End If

    End Sub

    Private Sub RemoveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        If ItemsList.SelectedItem IsNot Nothing Then
            ' Removes the first list entry equal to the selected item.
            ItemsList.Items.Remove(ItemsList.SelectedItem)
        End If
    End Sub

    Private Sub LimitUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LimitUpDown.ValueChanged
        ' Values below 3 need confirmation; answering No resets to 3, which fires this handler
        ' again, but 3 is not below 3, so there is no second prompt.
        If Not loading AndAlso LimitUpDown.Value < 3 Then
            If MessageBox.Show(Decryptor.ᙾᙂ, Decryptor.ᙒᙂ, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                LimitUpDown.Value = 3
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each radio handler enables its own controls when checked and disables them when unchecked,
    ''' so switching modes leaves only the chosen mode's inputs enabled.
    ''' </summary>
    Private Sub DailyRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DailyRadio.CheckedChanged
        If DailyRadio.Checked = True Then
            StartDatePicker.Enabled = True
        Else
            StartDatePicker.Enabled = False
        End If
    End Sub


    Private Sub WeeklyRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WeeklyRadio.CheckedChanged
        If WeeklyRadio.Checked = True Then
            SundayCheck.Enabled = True
            MondayCheck.Enabled = True
            TuesdayCheck.Enabled = True
            WednesdayCheck.Enabled = True
            ThursdayCheck.Enabled = True
            FridayCheck.Enabled = True
            SaturdayCheck.Enabled = True
        Else
            SundayCheck.Enabled = False
            MondayCheck.Enabled = False
            TuesdayCheck.Enabled = False
            WednesdayCheck.Enabled = False
            ThursdayCheck.Enabled = False
            FridayCheck.Enabled = False
            SaturdayCheck.Enabled = False
        End If
    End Sub

    Private Sub MonthlyRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonthlyRadio.CheckedChanged
        If MonthlyRadio.Checked = True Then
            MonthDayList.Enabled = True
            OrdinalList.Enabled = True
        Else
            MonthDayList.Enabled = False
            OrdinalList.Enabled = False
        End If
    End Sub

    Private Sub AddRecipientButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddRecipientButton.Click
        ' Accepts any non-empty text containing "@"; duplicates are not checked, and the type
        ' comes from RecipientTypeList.
        If RecipientBox.Text <> "" And RecipientBox.Text.IndexOf("@") > -1 Then
            RecipientsGrid.Rows.Add(RecipientBox.Text, RecipientTypeList.SelectedItem.ToString)
        End If
    End Sub

    Private Sub RemoveRecipientButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveRecipientButton.Click
        ' Acts only when exactly one grid row is selected.
        If RecipientsGrid.SelectedRows.Count = 1 Then
            RecipientsGrid.Rows.Remove(RecipientsGrid.SelectedRows(0))
        End If
    End Sub

    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkButton.Click
        Dim row As DataRow = Data.JobsDataSet.JOBS_SCHEDULED.Rows.Find(JobKey)

        ' Each item is prefixed with ";" and the leading one is stripped afterwards, e.g. items a
        ' and b give ";a;b", which becomes "a;b"; an empty list stores "".
        Dim itemsText As String = ""
        For Each item As String In ItemsList.Items
            itemsText &= ";" & item
        Next
        If itemsText <> "" Then
            itemsText = itemsText.Remove(0, 1)
        End If
        row(Decryptor.ᙔᙂ) = itemsText

        ' For each item, builds the row's ᙖᙂ value plus Decryptor.ᙀᙂ plus the item without its
        ' first two characters, with Decryptor.ᙚᙂ replaced by "-"; each item needs at least two
        ' characters or Remove throws.
        Dim pathsText As String = ""
        For Each path As String In ItemsList.Items
            pathsText &= ";" & row(Decryptor.ᙖᙂ) & Decryptor.ᙀᙂ & path.Remove(0, 2).Replace(Decryptor.ᙚᙂ, "-")
        Next
        If pathsText <> "" Then
            pathsText = pathsText.Remove(0, 1)
        End If
        row(Decryptor.ᙙᙂ) = pathsText

        row(Decryptor.ᙞᙂ) = DayUpDown.Value
        row(Decryptor.ᙠᙂ) = MonthUpDown.Value
        row(Decryptor.ᙢᙂ) = LimitUpDown.Value
        row(Decryptor.ᙤᙂ) = LogCheck.Checked
        row(Decryptor.ᙦᙂ) = LockDetailsCheck.Checked
        ' Status is written twice: as a flag for index 1 or 0, and as the raw list index.
        If StatusList.SelectedIndex = 1 Then
            row(Decryptor.ᙨᙂ) = True
        ElseIf StatusList.SelectedIndex = 0 Then
            row(Decryptor.ᙪᙂ) = False
        End If
        row(Decryptor.ᙬᙂ) = StatusList.SelectedIndex

        ' The selected period text is matched against Decryptor values; each match stores a code 0
        ' to 4 and a companion value, and no match leaves both columns unchanged.
        Select Case PeriodList.SelectedItem
            Case Decryptor.os : row(Decryptor.ᙰᙂ) = 0 : row(Decryptor.ᙲᙂ) = Decryptor.ᝂᙂ
            Case Decryptor.ᝄᙂ : row(Decryptor.ᝆᙂ) = 1 : row(Decryptor.ᝈᙂ) = Decryptor.ᝊᙂ
            Case Decryptor.ou : row(Decryptor.ᝎᙂ) = 2 : row(Decryptor.ov) = Decryptor.ox
            Case Decryptor.oz : row(Decryptor.pb) = 3 : row(Decryptor.ᝀᙂ) = Decryptor.pe
            Case Decryptor.pg : row(Decryptor.pi) = 4 : row(Decryptor.ᝠᙂ) = Decryptor.ᝢᙂ
        End Select
        row(Decryptor.ᝤᙂ) = LevelTrackBar.Value
        row(Decryptor.ᝦᙂ) = Decryptor.ᝨᙂ
        row(Decryptor.ᝪᙂ) = ReminderCheck.Checked
        ' Type codes mirror LoadJob: daily stores the time and start date, weekly the time and day
        ' list, and monthly the time, ordinal and weekday codes.
        If DailyRadio.Checked = True Then
            row(Decryptor.ᝬᙂ) = 0
            row(Decryptor.ᝮᙂ) = TimePicker.Value
            row(Decryptor.ᝰᙂ) = StartDatePicker.Value
        ElseIf WeeklyRadio.Checked = True Then
            row(Decryptor.pm) = 1
            row(Decryptor.គᙂ) = TimePicker.Value
            ' Pieces for the checked days are concatenated and the first character is dropped, as
            ' with the ";"-joined lists above; with no day checked, "" is stored.
            Dim daysText As String = ""
            If SundayCheck.Checked = True Then daysText &= Decryptor.ងᙂ
            If MondayCheck.Checked = True Then daysText &= Decryptor.ឆᙂ
            If TuesdayCheck.Checked = True Then daysText &= Decryptor.ឈᙂ
            If WednesdayCheck.Checked = True Then daysText &= Decryptor.ដᙂ
            If ThursdayCheck.Checked = True Then daysText &= Decryptor.មᙂ
            If FridayCheck.Checked = True Then daysText &= Decryptor.ណᙂ
            If SaturdayCheck.Checked = True Then daysText &= Decryptor.pn
            If daysText <> "" Then
                daysText = daysText.Remove(0, 1)
            End If
            row(Decryptor.ធᙂ) = daysText
        ElseIf MonthlyRadio.Checked = True Then
            row(Decryptor.បᙂ) = 2
            row(Decryptor.ពᙂ) = TimePicker.Value
            If OrdinalList.SelectedItem = Decryptor.កᙂ Then
                row(Decryptor.រᙂ) = 0
            ElseIf OrdinalList.SelectedItem = Decryptor.យᙂ Then
                row(Decryptor.ឞᙂ) = 1
            End If
            Select Case MonthDayList.SelectedItem
                Case Decryptor.ហᙂ : row(Decryptor.អᙂ) = 0
                Case Decryptor.ឤᙂ : row(Decryptor.ឦᙂ) = 1
                Case Decryptor.ឨᙂ : row(Decryptor.ឪᙂ) = 2
                Case Decryptor.ឬᙂ : row(Decryptor.ឮᙂ) = 3
                Case Decryptor.ឰᙂ : row(Decryptor.ឲᙂ) = 4
                Case Decryptor.pq : row(Decryptor.ps) = 5
                Case Decryptor.pu : row(Decryptor.pw) = 6
            End Select
        End If


        ' These columns are reset to fixed values on every save, whatever the user changed.
        row(Decryptor.py) = False
        row(Decryptor.qa) = 0
        row(Decryptor.qc) = ActiveCheck.Checked

        Dim recipientsText As String = ""
        ' Rebuilds the "address/type" list in the same format that LoadJob splits.
        For Each recipientRow As DataGridViewRow In RecipientsGrid.Rows
            recipientsText &= ";" & recipientRow.Cells(0).Value & "/" & recipientRow.Cells(1).Value
        Next
        If recipientsText <> "" Then
            recipientsText = recipientsText.Remove(0, 1)
        End If
        row(Decryptor.qe) = recipientsText

        ' EndEdit commits the row edit, Update writes the changed rows through the adapter, and
        ' AcceptChanges then marks the table unchanged.
        row.EndEdit()
        Data.ScheduledJobsAdapter.Update(Data.JobsDataSet.JOBS_SCHEDULED)
        Data.JobsDataSet.JOBS_SCHEDULED.AcceptChanges()

        MessageBox.Show(Decryptor.qg, Decryptor.qi, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub DetailsButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailsButton.Click
        ' Opens JobExtensionForm without blocking, handing it this form and the job key.
        Dim extensionForm As New JobExtensionForm
        extensionForm.Options = Me
        extensionForm.Owner = JobKey
        extensionForm.Show()
    End Sub

    Private Sub LockDetailsCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LockDetailsCheck.CheckedChanged
        ' Locking details disables the Details button; LoadJob setting LockDetailsCheck also fires
        ' this handler, so the button state matches the stored flag.
        If LockDetailsCheck.Checked = True Then
            DetailsButton.Enabled = False
        Else
            DetailsButton.Enabled = True
        End If
    End Sub


End Class
