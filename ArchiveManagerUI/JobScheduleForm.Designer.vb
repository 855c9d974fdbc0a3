<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class JobScheduleForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(JobScheduleForm))
        Me.MainTabs = New System.Windows.Forms.TabControl
        Me.JobSelectTab = New System.Windows.Forms.TabPage
        Me.JobSelectGroup = New System.Windows.Forms.GroupBox
        Me.JobSelectLabel = New System.Windows.Forms.Label
        Me.JobList = New System.Windows.Forms.ListBox
        Me.SelectJobButton = New System.Windows.Forms.Button
        Me.PathTab = New System.Windows.Forms.TabPage
        Me.PathGroup = New System.Windows.Forms.GroupBox
        Me.UseDefaultPathCheck = New System.Windows.Forms.CheckBox
        Me.PathLabel = New System.Windows.Forms.Label
        Me.PathNoteLabel = New System.Windows.Forms.Label
        Me.ContinueButton = New System.Windows.Forms.Button
        Me.BrowseFolderButton = New System.Windows.Forms.Button
        Me.BackToJobsButton = New System.Windows.Forms.Button
        Me.PathTextBox = New System.Windows.Forms.TextBox
        Me.SettingsTab = New System.Windows.Forms.TabPage
        Me.SettingsGroup = New System.Windows.Forms.GroupBox
        Me.SettingsLabel = New System.Windows.Forms.Label
        Me.SettingsNoteLabel = New System.Windows.Forms.Label
        Me.SettingsNextButton = New System.Windows.Forms.Button
        Me.CaptionLabel = New System.Windows.Forms.Label
        Me.SettingsBackButton = New System.Windows.Forms.Button
        Me.TrackLabel = New System.Windows.Forms.Label
        Me.IntervalTrackBar = New System.Windows.Forms.TrackBar
        Me.IntervalNoteLabel = New System.Windows.Forms.Label
        Me.RetryCountUpDown = New System.Windows.Forms.NumericUpDown
        Me.RetryCountLabel = New System.Windows.Forms.Label
        Me.DelayLabel = New System.Windows.Forms.Label
        Me.MonthUpDown = New System.Windows.Forms.NumericUpDown
        Me.DayUpDown = New System.Windows.Forms.NumericUpDown
        Me.ValueLabel = New System.Windows.Forms.Label
        Me.ScheduleTab = New System.Windows.Forms.TabPage
        Me.ScheduleGroup = New System.Windows.Forms.GroupBox
        Me.StartDateLabel = New System.Windows.Forms.Label
        Me.OnceDatePicker = New System.Windows.Forms.DateTimePicker
        Me.ToRecipientsButton = New System.Windows.Forms.Button
        Me.MonthlyDayList = New System.Windows.Forms.ListBox
        Me.ScheduleBackButton = New System.Windows.Forms.Button
        Me.WeekPositionList = New System.Windows.Forms.ListBox
        Me.TimePicker = New System.Windows.Forms.DateTimePicker
        Me.ScheduleNoteLabel = New System.Windows.Forms.Label
        Me.OnceRadio = New System.Windows.Forms.RadioButton
        Me.WeeklyDay7Check = New System.Windows.Forms.CheckBox
        Me.WeeklyRadio = New System.Windows.Forms.RadioButton
        Me.WeeklyDay6Check = New System.Windows.Forms.CheckBox
        Me.MonthlyRadio = New System.Windows.Forms.RadioButton
        Me.WeeklyDay5Check = New System.Windows.Forms.CheckBox
        Me.WeeklyDay1Check = New System.Windows.Forms.CheckBox
        Me.WeeklyDay4Check = New System.Windows.Forms.CheckBox
        Me.WeeklyDay2Check = New System.Windows.Forms.CheckBox
        Me.WeeklyDay3Check = New System.Windows.Forms.CheckBox
        Me.RecipientsTab = New System.Windows.Forms.TabPage
        Me.RecipientsGroup = New System.Windows.Forms.GroupBox
        Me.RecipientsLabel = New System.Windows.Forms.Label
        Me.AddRecipientButton = New System.Windows.Forms.Button
        Me.RecipientsNextButton = New System.Windows.Forms.Button
        Me.RecipientsCountLabel = New System.Windows.Forms.Label
        Me.RecipientsBackButton = New System.Windows.Forms.Button
        Me.RecipientKindList = New System.Windows.Forms.ListBox
        Me.RecipientsGrid = New System.Windows.Forms.DataGridView
        Me.EmailColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RecipientsHintLabel = New System.Windows.Forms.Label
        Me.RemoveRecipientButton = New System.Windows.Forms.Button
        Me.RecipientTextBox = New System.Windows.Forms.TextBox
        Me.FilesTab = New System.Windows.Forms.TabPage
        Me.FilesGroup = New System.Windows.Forms.GroupBox
        Me.FilesLabel = New System.Windows.Forms.Label
        Me.FileNameLabel = New System.Windows.Forms.Label
        Me.FilesBackButton = New System.Windows.Forms.Button
        Me.FileNameTextBox = New System.Windows.Forms.TextBox
        Me.SaveJobButton = New System.Windows.Forms.Button
        Me.FolderPicker = New System.Windows.Forms.FolderBrowserDialog
        Me.MainTabs.SuspendLayout()
        Me.JobSelectTab.SuspendLayout()
        Me.JobSelectGroup.SuspendLayout()
        Me.PathTab.SuspendLayout()
        Me.PathGroup.SuspendLayout()
        Me.SettingsTab.SuspendLayout()
        Me.SettingsGroup.SuspendLayout()
        CType(Me.IntervalTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RetryCountUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MonthUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DayUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScheduleTab.SuspendLayout()
        Me.ScheduleGroup.SuspendLayout()
        Me.RecipientsTab.SuspendLayout()
        Me.RecipientsGroup.SuspendLayout()
        CType(Me.RecipientsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilesTab.SuspendLayout()
        Me.FilesGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTabs
        '
        Me.MainTabs.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.MainTabs.Controls.Add(Me.JobSelectTab)
        Me.MainTabs.Controls.Add(Me.PathTab)
        Me.MainTabs.Controls.Add(Me.SettingsTab)
        Me.MainTabs.Controls.Add(Me.ScheduleTab)
        Me.MainTabs.Controls.Add(Me.RecipientsTab)
        Me.MainTabs.Controls.Add(Me.FilesTab)
        Me.MainTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabs.ItemSize = New System.Drawing.Size(0, 1)
        Me.MainTabs.Location = New System.Drawing.Point(0, 0)
        Me.MainTabs.Name = "field302"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(433, 373)
        Me.MainTabs.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.MainTabs.TabIndex = 2
        '
        'JobSelectTab
        '
        Me.JobSelectTab.Controls.Add(Me.JobSelectGroup)
        Me.JobSelectTab.Location = New System.Drawing.Point(4, 54)
        Me.JobSelectTab.Name = "GENERAL_INFO_TAB_PAGE"
        Me.JobSelectTab.Padding = New System.Windows.Forms.Padding(3)
        Me.JobSelectTab.Size = New System.Drawing.Size(425, 315)
        Me.JobSelectTab.TabIndex = 1
        Me.JobSelectTab.Text = "SCHEDULE_JOB_SELECTION_TAB_PAGE"
        Me.JobSelectTab.UseVisualStyleBackColor = True
        '
        'JobSelectGroup
        '
        Me.JobSelectGroup.Controls.Add(Me.JobSelectLabel)
        Me.JobSelectGroup.Controls.Add(Me.JobList)
        Me.JobSelectGroup.Controls.Add(Me.SelectJobButton)
        Me.JobSelectGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JobSelectGroup.Location = New System.Drawing.Point(8, 6)
        Me.JobSelectGroup.Name = "General_Info_Box"
        Me.JobSelectGroup.Size = New System.Drawing.Size(410, 350)
        Me.JobSelectGroup.TabIndex = 37
        Me.JobSelectGroup.TabStop = False
        Me.JobSelectGroup.Text = "SELECTION_BOX"
        '
        'JobSelectLabel
        '
        Me.JobSelectLabel.AutoSize = True
        Me.JobSelectLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JobSelectLabel.Location = New System.Drawing.Point(6, 26)
        Me.JobSelectLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.JobSelectLabel.Name = "description1"
        Me.JobSelectLabel.Size = New System.Drawing.Size(329, 26)
        Me.JobSelectLabel.TabIndex = 10
        Me.JobSelectLabel.Text = "DESCRIPTION_LABEL_6"
        '
        'JobList
        '
        Me.JobList.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JobList.FormattingEnabled = True
        Me.JobList.Location = New System.Drawing.Point(9, 79)
        Me.JobList.Name = "COPY_TO_CHECKBOX"
        Me.JobList.Size = New System.Drawing.Size(326, 212)
        Me.JobList.TabIndex = 5
        '
        'SelectJobButton
        '
        Me.SelectJobButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectJobButton.Location = New System.Drawing.Point(329, 321)
        Me.SelectJobButton.Name = "CANCEL1"
        Me.SelectJobButton.Size = New System.Drawing.Size(75, 23)
        Me.SelectJobButton.TabIndex = 11
        Me.SelectJobButton.Text = "CANCEL"
        Me.SelectJobButton.UseVisualStyleBackColor = True
        '
        'PathTab
        '
        Me.PathTab.Controls.Add(Me.PathGroup)
        Me.PathTab.Location = New System.Drawing.Point(4, 5)
        Me.PathTab.Name = "NEXT3"
        Me.PathTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PathTab.Size = New System.Drawing.Size(425, 364)
        Me.PathTab.TabIndex = 0
        Me.PathTab.Text = "GENERAL_INFO_TAB_PAGE"
        Me.PathTab.UseVisualStyleBackColor = True
        '
        'PathGroup
        '
        Me.PathGroup.Controls.Add(Me.UseDefaultPathCheck)
        Me.PathGroup.Controls.Add(Me.PathLabel)
        Me.PathGroup.Controls.Add(Me.PathNoteLabel)
        Me.PathGroup.Controls.Add(Me.ContinueButton)
        Me.PathGroup.Controls.Add(Me.BrowseFolderButton)
        Me.PathGroup.Controls.Add(Me.BackToJobsButton)
        Me.PathGroup.Controls.Add(Me.PathTextBox)
        Me.PathGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathGroup.Location = New System.Drawing.Point(8, 6)
        Me.PathGroup.Name = "Report_Box"
        Me.PathGroup.Size = New System.Drawing.Size(410, 350)
        Me.PathGroup.TabIndex = 18
        Me.PathGroup.TabStop = False
        Me.PathGroup.Text = "GENERAL_INFO_BOX"
        '
        'UseDefaultPathCheck
        '
        Me.UseDefaultPathCheck.AutoSize = True
        Me.UseDefaultPathCheck.Location = New System.Drawing.Point(9, 232)
        Me.UseDefaultPathCheck.Name = "description5"
        Me.UseDefaultPathCheck.Size = New System.Drawing.Size(215, 17)
        Me.UseDefaultPathCheck.TabIndex = 18
        Me.UseDefaultPathCheck.Text = "COPY_TO_CHECKBOX"
        Me.UseDefaultPathCheck.UseVisualStyleBackColor = True
        '
        'PathLabel
        '
        Me.PathLabel.AutoSize = True
        Me.PathLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.Location = New System.Drawing.Point(6, 26)
        Me.PathLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.PathLabel.Name = "description1"
        Me.PathLabel.Size = New System.Drawing.Size(350, 117)
        Me.PathLabel.TabIndex = 14
        Me.PathLabel.Text = resources.GetString("DESCRIPTION_LABEL_1")
        '
        'PathNoteLabel
        '
        Me.PathNoteLabel.AutoSize = True
        Me.PathNoteLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathNoteLabel.Location = New System.Drawing.Point(3, 193)
        Me.PathNoteLabel.Name = "label22"
        Me.PathNoteLabel.Size = New System.Drawing.Size(283, 13)
        Me.PathNoteLabel.TabIndex = 17
        Me.PathNoteLabel.Text = "REMINDER"
        '
        'ContinueButton
        '
        Me.ContinueButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContinueButton.Location = New System.Drawing.Point(329, 321)
        Me.ContinueButton.Name = "CANCEL1"
        Me.ContinueButton.Size = New System.Drawing.Size(75, 23)
        Me.ContinueButton.TabIndex = 12
        Me.ContinueButton.Text = "CANCEL"
        Me.ContinueButton.UseVisualStyleBackColor = True
        '
        'BrowseFolderButton
        '
        Me.BrowseFolderButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseFolderButton.Location = New System.Drawing.Point(276, 167)
        Me.BrowseFolderButton.Name = "BACK7"
        Me.BrowseFolderButton.Size = New System.Drawing.Size(75, 23)
        Me.BrowseFolderButton.TabIndex = 16
        Me.BrowseFolderButton.Text = "BROWSE"
        Me.BrowseFolderButton.UseVisualStyleBackColor = True
        '
        'BackToJobsButton
        '
        Me.BackToJobsButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackToJobsButton.Location = New System.Drawing.Point(248, 321)
        Me.BackToJobsButton.Name = "MOVE1"
        Me.BackToJobsButton.Size = New System.Drawing.Size(75, 23)
        Me.BackToJobsButton.TabIndex = 13
        Me.BackToJobsButton.Text = "BACK"
        Me.BackToJobsButton.UseVisualStyleBackColor = True
        '
        'PathTextBox
        '
        Me.PathTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathTextBox.Location = New System.Drawing.Point(6, 167)
        Me.PathTextBox.Name = "Reminder"
        Me.PathTextBox.Size = New System.Drawing.Size(264, 20)
        Me.PathTextBox.TabIndex = 15
        '
        'SettingsTab
        '
        Me.SettingsTab.Controls.Add(Me.SettingsGroup)
        Me.SettingsTab.Location = New System.Drawing.Point(4, 5)
        Me.SettingsTab.Name = "BROWSE_BUTTON"
        Me.SettingsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SettingsTab.Size = New System.Drawing.Size(425, 364)
        Me.SettingsTab.TabIndex = 2
        Me.SettingsTab.Text = "ARCHIVE_PERIOD_JOB_TAB_PAGE"
        Me.SettingsTab.UseVisualStyleBackColor = True
        '
        'SettingsGroup
        '
        Me.SettingsGroup.Controls.Add(Me.SettingsLabel)
        Me.SettingsGroup.Controls.Add(Me.SettingsNoteLabel)
        Me.SettingsGroup.Controls.Add(Me.SettingsNextButton)
        Me.SettingsGroup.Controls.Add(Me.CaptionLabel)
        Me.SettingsGroup.Controls.Add(Me.SettingsBackButton)
        Me.SettingsGroup.Controls.Add(Me.TrackLabel)
        Me.SettingsGroup.Controls.Add(Me.IntervalTrackBar)
        Me.SettingsGroup.Controls.Add(Me.IntervalNoteLabel)
        Me.SettingsGroup.Controls.Add(Me.RetryCountUpDown)
        Me.SettingsGroup.Controls.Add(Me.RetryCountLabel)
        Me.SettingsGroup.Controls.Add(Me.DelayLabel)
        Me.SettingsGroup.Controls.Add(Me.MonthUpDown)
        Me.SettingsGroup.Controls.Add(Me.DayUpDown)
        Me.SettingsGroup.Controls.Add(Me.ValueLabel)
        Me.SettingsGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsGroup.Location = New System.Drawing.Point(8, 6)
        Me.SettingsGroup.Name = "General_Info_Box"
        Me.SettingsGroup.Size = New System.Drawing.Size(410, 350)
        Me.SettingsGroup.TabIndex = 35
        Me.SettingsGroup.TabStop = False
        Me.SettingsGroup.Text = "PERIODIC_JOB_BOX"
        '
        'SettingsLabel
        '
        Me.SettingsLabel.AutoSize = True
        Me.SettingsLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsLabel.Location = New System.Drawing.Point(6, 26)
        Me.SettingsLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.SettingsLabel.Name = "description4"
        Me.SettingsLabel.Size = New System.Drawing.Size(322, 13)
        Me.SettingsLabel.TabIndex = 17
        Me.SettingsLabel.Text = "DESCRIPTION_LABEL_2"
        '
        'SettingsNoteLabel
        '
        Me.SettingsNoteLabel.AutoSize = True
        Me.SettingsNoteLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsNoteLabel.Location = New System.Drawing.Point(93, 204)
        Me.SettingsNoteLabel.Name = "SettingsNoteLabel"
        Me.SettingsNoteLabel.Size = New System.Drawing.Size(27, 13)
        Me.SettingsNoteLabel.TabIndex = 34
        Me.SettingsNoteLabel.Text = "SETTINGS_NOTE_LABEL"
        '
        'SettingsNextButton
        '
        Me.SettingsNextButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsNextButton.Location = New System.Drawing.Point(329, 321)
        Me.SettingsNextButton.Name = "BACK1"
        Me.SettingsNextButton.Size = New System.Drawing.Size(75, 23)
        Me.SettingsNextButton.TabIndex = 14
        Me.SettingsNextButton.Text = "BACK"
        Me.SettingsNextButton.UseVisualStyleBackColor = True
        '
        'CaptionLabel
        '
        Me.CaptionLabel.AutoSize = True
        Me.CaptionLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaptionLabel.Location = New System.Drawing.Point(13, 204)
        Me.CaptionLabel.Name = "CaptionLabel"
        Me.CaptionLabel.Size = New System.Drawing.Size(24, 13)
        Me.CaptionLabel.TabIndex = 33
        Me.CaptionLabel.Text = "CAPTION_LABEL"
        '
        'SettingsBackButton
        '
        Me.SettingsBackButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SettingsBackButton.Location = New System.Drawing.Point(248, 321)
        Me.SettingsBackButton.Name = "SettingsBackButton"
        Me.SettingsBackButton.Size = New System.Drawing.Size(75, 23)
        Me.SettingsBackButton.TabIndex = 15
        Me.SettingsBackButton.Text = "BACK"
        Me.SettingsBackButton.UseVisualStyleBackColor = True
        '
        'TrackLabel
        '
        Me.TrackLabel.AutoSize = True
        Me.TrackLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrackLabel.Location = New System.Drawing.Point(16, 153)
        Me.TrackLabel.Name = "label13"
        Me.TrackLabel.Size = New System.Drawing.Size(52, 13)
        Me.TrackLabel.TabIndex = 32
        Me.TrackLabel.Text = "SEPARATOR"
        '
        'IntervalTrackBar
        '
        Me.IntervalTrackBar.Location = New System.Drawing.Point(16, 172)
        Me.IntervalTrackBar.Maximum = 100
        Me.IntervalTrackBar.Name = "SEPARATOR"
        Me.IntervalTrackBar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.IntervalTrackBar.Size = New System.Drawing.Size(104, 45)
        Me.IntervalTrackBar.TabIndex = 31
        Me.IntervalTrackBar.TickFrequency = 10
        '
        'IntervalNoteLabel
        '
        Me.IntervalNoteLabel.AutoEllipsis = True
        Me.IntervalNoteLabel.AutoSize = True
        Me.IntervalNoteLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntervalNoteLabel.Location = New System.Drawing.Point(6, 54)
        Me.IntervalNoteLabel.MaximumSize = New System.Drawing.Size(300, 0)
        Me.IntervalNoteLabel.Name = "description3"
        Me.IntervalNoteLabel.Size = New System.Drawing.Size(299, 39)
        Me.IntervalNoteLabel.TabIndex = 21
        Me.IntervalNoteLabel.Text = "DESCRIPTION_LABEL_3"
        '
        'RetryCountUpDown
        '
        Me.RetryCountUpDown.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetryCountUpDown.Location = New System.Drawing.Point(19, 109)
        Me.RetryCountUpDown.Name = "description4"
        Me.RetryCountUpDown.Size = New System.Drawing.Size(41, 20)
        Me.RetryCountUpDown.TabIndex = 22
        Me.RetryCountUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'RetryCountLabel
        '
        Me.RetryCountLabel.AutoSize = True
        Me.RetryCountLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetryCountLabel.Location = New System.Drawing.Point(66, 111)
        Me.RetryCountLabel.Name = "CANCEL3"
        Me.RetryCountLabel.Size = New System.Drawing.Size(34, 13)
        Me.RetryCountLabel.TabIndex = 23
        Me.RetryCountLabel.Text = "TIMES"
        '
        'DelayLabel
        '
        Me.DelayLabel.AutoSize = True
        Me.DelayLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DelayLabel.Location = New System.Drawing.Point(248, 111)
        Me.DelayLabel.Name = "done"
        Me.DelayLabel.Size = New System.Drawing.Size(31, 13)
        Me.DelayLabel.TabIndex = 27
        Me.DelayLabel.Text = "YEARS"
        '
        'MonthUpDown
        '
        Me.MonthUpDown.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthUpDown.Location = New System.Drawing.Point(106, 109)
        Me.MonthUpDown.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.MonthUpDown.Name = "RETAINED_MONTHS"
        Me.MonthUpDown.Size = New System.Drawing.Size(41, 20)
        Me.MonthUpDown.TabIndex = 24
        '
        'DayUpDown
        '
        Me.DayUpDown.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DayUpDown.Location = New System.Drawing.Point(201, 109)
        Me.DayUpDown.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.DayUpDown.Name = "RETAINED_YEARS"
        Me.DayUpDown.Size = New System.Drawing.Size(41, 20)
        Me.DayUpDown.TabIndex = 26
        '
        'ValueLabel
        '
        Me.ValueLabel.AutoSize = True
        Me.ValueLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValueLabel.Location = New System.Drawing.Point(153, 111)
        Me.ValueLabel.Name = "label11"
        Me.ValueLabel.Size = New System.Drawing.Size(42, 13)
        Me.ValueLabel.TabIndex = 25
        Me.ValueLabel.Text = "AND"
        '
        'ScheduleTab
        '
        Me.ScheduleTab.Controls.Add(Me.ScheduleGroup)
        Me.ScheduleTab.Location = New System.Drawing.Point(4, 5)
        Me.ScheduleTab.Name = "PERIODIC_JOB_FOLDERS_CHOICE_TAB_PAGE"
        Me.ScheduleTab.Size = New System.Drawing.Size(425, 364)
        Me.ScheduleTab.TabIndex = 3
        Me.ScheduleTab.Text = "DELETION_JOB_TAB_PAGE"
        Me.ScheduleTab.UseVisualStyleBackColor = True
        '
        'ScheduleGroup
        '
        Me.ScheduleGroup.Controls.Add(Me.StartDateLabel)
        Me.ScheduleGroup.Controls.Add(Me.OnceDatePicker)
        Me.ScheduleGroup.Controls.Add(Me.ToRecipientsButton)
        Me.ScheduleGroup.Controls.Add(Me.MonthlyDayList)
        Me.ScheduleGroup.Controls.Add(Me.ScheduleBackButton)
        Me.ScheduleGroup.Controls.Add(Me.WeekPositionList)
        Me.ScheduleGroup.Controls.Add(Me.TimePicker)
        Me.ScheduleGroup.Controls.Add(Me.ScheduleNoteLabel)
        Me.ScheduleGroup.Controls.Add(Me.OnceRadio)
        Me.ScheduleGroup.Controls.Add(Me.WeeklyDay7Check)
        Me.ScheduleGroup.Controls.Add(Me.WeeklyRadio)
        Me.ScheduleGroup.Controls.Add(Me.WeeklyDay6Check)
        Me.ScheduleGroup.Controls.Add(Me.MonthlyRadio)
        Me.ScheduleGroup.Controls.Add(Me.WeeklyDay5Check)
        Me.ScheduleGroup.Controls.Add(Me.WeeklyDay1Check)
        Me.ScheduleGroup.Controls.Add(Me.WeeklyDay4Check)
        Me.ScheduleGroup.Controls.Add(Me.WeeklyDay2Check)
        Me.ScheduleGroup.Controls.Add(Me.WeeklyDay3Check)
        Me.ScheduleGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleGroup.Location = New System.Drawing.Point(8, 3)
        Me.ScheduleGroup.Name = "Periodic_Job_Folders_Choice_Box"
        Me.ScheduleGroup.Size = New System.Drawing.Size(410, 350)
        Me.ScheduleGroup.TabIndex = 39
        Me.ScheduleGroup.TabStop = False
        Me.ScheduleGroup.Text = "SCHEDULING_INFO_BOX"
        '
        'StartDateLabel
        '
        Me.StartDateLabel.AutoSize = True
        Me.StartDateLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartDateLabel.Location = New System.Drawing.Point(6, 26)
        Me.StartDateLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.StartDateLabel.Name = "CONFIRM_DONE_RADIOBUTTON"
        Me.StartDateLabel.Size = New System.Drawing.Size(233, 13)
        Me.StartDateLabel.TabIndex = 18
        Me.StartDateLabel.Text = "DESCRIPTION_LABEL_4"
        '
        'OnceDatePicker
        '
        Me.OnceDatePicker.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnceDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.OnceDatePicker.Location = New System.Drawing.Point(44, 111)
        Me.OnceDatePicker.Name = "JOBS_SCHEDULED_LISTBOX"
        Me.OnceDatePicker.Size = New System.Drawing.Size(110, 20)
        Me.OnceDatePicker.TabIndex = 38
        '
        'ToRecipientsButton
        '
        Me.ToRecipientsButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToRecipientsButton.Location = New System.Drawing.Point(329, 321)
        Me.ToRecipientsButton.Name = "MOVE_LISTBOX1"
        Me.ToRecipientsButton.Size = New System.Drawing.Size(75, 23)
        Me.ToRecipientsButton.TabIndex = 14
        Me.ToRecipientsButton.Text = "BACK"
        Me.ToRecipientsButton.UseVisualStyleBackColor = True
        '
        'MonthlyDayList
        '
        Me.MonthlyDayList.Enabled = False
        Me.MonthlyDayList.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthlyDayList.FormattingEnabled = True
        Me.MonthlyDayList.Items.AddRange(New Object() {"DAY_OF_WEEK_ITEM_1", "DAY_OF_WEEK_ITEM_2", "DAY_OF_WEEK_ITEM_3", "DAY_OF_WEEK_ITEM_4", "DAY_OF_WEEK_ITEM_5", "DAY_OF_WEEK_ITEM_6", "DAY_OF_WEEK_ITEM_7"})
        Me.MonthlyDayList.Location = New System.Drawing.Point(127, 252)
        Me.MonthlyDayList.Name = "JOBS_NOT_STARTED_LISTBOX"
        Me.MonthlyDayList.Size = New System.Drawing.Size(122, 43)
        Me.MonthlyDayList.TabIndex = 37
        '
        'ScheduleBackButton
        '
        Me.ScheduleBackButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleBackButton.Location = New System.Drawing.Point(248, 321)
        Me.ScheduleBackButton.Name = "NEXT2"
        Me.ScheduleBackButton.Size = New System.Drawing.Size(75, 23)
        Me.ScheduleBackButton.TabIndex = 15
        Me.ScheduleBackButton.Text = "NEXT"
        Me.ScheduleBackButton.UseVisualStyleBackColor = True
        '
        'WeekPositionList
        '
        Me.WeekPositionList.Enabled = False
        Me.WeekPositionList.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeekPositionList.FormattingEnabled = True
        Me.WeekPositionList.Items.AddRange(New Object() {"MID_NIGHT_ITEM", "MID_DAY_ITEM"})
        Me.WeekPositionList.Location = New System.Drawing.Point(44, 252)
        Me.WeekPositionList.Name = "JOBS_DONE_LISTBOX"
        Me.WeekPositionList.Size = New System.Drawing.Size(70, 30)
        Me.WeekPositionList.TabIndex = 36
        '
        'TimePicker
        '
        Me.TimePicker.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TimePicker.Location = New System.Drawing.Point(249, 24)
        Me.TimePicker.Name = "DATE_MOVE_RADIOBUTTON"
        Me.TimePicker.ShowUpDown = True
        Me.TimePicker.Size = New System.Drawing.Size(110, 20)
        Me.TimePicker.TabIndex = 19
        '
        'ScheduleNoteLabel
        '
        Me.ScheduleNoteLabel.AutoSize = True
        Me.ScheduleNoteLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScheduleNoteLabel.Location = New System.Drawing.Point(6, 63)
        Me.ScheduleNoteLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.ScheduleNoteLabel.Name = "label16"
        Me.ScheduleNoteLabel.Size = New System.Drawing.Size(218, 13)
        Me.ScheduleNoteLabel.TabIndex = 35
        Me.ScheduleNoteLabel.Text = "DESCRIPTION_LABEL_5"
        '
        'OnceRadio
        '
        Me.OnceRadio.AutoSize = True
        Me.OnceRadio.Checked = True
        Me.OnceRadio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnceRadio.Location = New System.Drawing.Point(25, 88)
        Me.OnceRadio.Name = "JOB_STATE_MOVE_RADIOBUTTON"
        Me.OnceRadio.Size = New System.Drawing.Size(51, 17)
        Me.OnceRadio.TabIndex = 21
        Me.OnceRadio.TabStop = True
        Me.OnceRadio.Text = "ONCE"
        Me.OnceRadio.UseVisualStyleBackColor = True
        '
        'WeeklyDay7Check
        '
        Me.WeeklyDay7Check.AutoSize = True
        Me.WeeklyDay7Check.Enabled = False
        Me.WeeklyDay7Check.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyDay7Check.Location = New System.Drawing.Point(182, 188)
        Me.WeeklyDay7Check.Name = "JOB_STATE_COPY_AND_MOVE_RADIOBUTTON"
        Me.WeeklyDay7Check.Size = New System.Drawing.Size(68, 17)
        Me.WeeklyDay7Check.TabIndex = 34
        Me.WeeklyDay7Check.Text = "SATURDAY"
        Me.WeeklyDay7Check.UseVisualStyleBackColor = True
        '
        'WeeklyRadio
        '
        Me.WeeklyRadio.AutoSize = True
        Me.WeeklyRadio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyRadio.Location = New System.Drawing.Point(25, 139)
        Me.WeeklyRadio.Name = "DATE_RADIOBUTTON"
        Me.WeeklyRadio.Size = New System.Drawing.Size(61, 17)
        Me.WeeklyRadio.TabIndex = 22
        Me.WeeklyRadio.Text = "WEEKLY"
        Me.WeeklyRadio.UseVisualStyleBackColor = True
        '
        'WeeklyDay6Check
        '
        Me.WeeklyDay6Check.AutoSize = True
        Me.WeeklyDay6Check.Enabled = False
        Me.WeeklyDay6Check.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyDay6Check.Location = New System.Drawing.Point(112, 188)
        Me.WeeklyDay6Check.Name = "JOB_STATE_IDENTIFICATION_RADIOBUTTON"
        Me.WeeklyDay6Check.Size = New System.Drawing.Size(54, 17)
        Me.WeeklyDay6Check.TabIndex = 33
        Me.WeeklyDay6Check.Text = "FRIDAY"
        Me.WeeklyDay6Check.UseVisualStyleBackColor = True
        '
        'MonthlyRadio
        '
        Me.MonthlyRadio.AutoSize = True
        Me.MonthlyRadio.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthlyRadio.Location = New System.Drawing.Point(25, 226)
        Me.MonthlyRadio.Name = "JOB_STATE_SELECTION_RADIOBUTTON"
        Me.MonthlyRadio.Size = New System.Drawing.Size(120, 17)
        Me.MonthlyRadio.TabIndex = 23
        Me.MonthlyRadio.Text = "SPECIFIC_DAYS"
        Me.MonthlyRadio.UseVisualStyleBackColor = True
        '
        'WeeklyDay5Check
        '
        Me.WeeklyDay5Check.AutoSize = True
        Me.WeeklyDay5Check.Enabled = False
        Me.WeeklyDay5Check.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyDay5Check.Location = New System.Drawing.Point(44, 188)
        Me.WeeklyDay5Check.Name = "JOB_STATE_TO_DO"
        Me.WeeklyDay5Check.Size = New System.Drawing.Size(70, 17)
        Me.WeeklyDay5Check.TabIndex = 32
        Me.WeeklyDay5Check.Text = "THURSDAY"
        Me.WeeklyDay5Check.UseVisualStyleBackColor = True
        '
        'WeeklyDay1Check
        '
        Me.WeeklyDay1Check.AutoSize = True
        Me.WeeklyDay1Check.Enabled = False
        Me.WeeklyDay1Check.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyDay1Check.Location = New System.Drawing.Point(44, 165)
        Me.WeeklyDay1Check.Name = "JOB_STATE_DONE"
        Me.WeeklyDay1Check.Size = New System.Drawing.Size(62, 17)
        Me.WeeklyDay1Check.TabIndex = 28
        Me.WeeklyDay1Check.Text = "WEDNESDAY"
        Me.WeeklyDay1Check.UseVisualStyleBackColor = True
        '
        'WeeklyDay4Check
        '
        Me.WeeklyDay4Check.AutoSize = True
        Me.WeeklyDay4Check.Enabled = False
        Me.WeeklyDay4Check.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyDay4Check.Location = New System.Drawing.Point(255, 165)
        Me.WeeklyDay4Check.Name = "JOB_STATE_MOVE"
        Me.WeeklyDay4Check.Size = New System.Drawing.Size(83, 17)
        Me.WeeklyDay4Check.TabIndex = 31
        Me.WeeklyDay4Check.Text = "SUNDAY"
        Me.WeeklyDay4Check.UseVisualStyleBackColor = True
        '
        'WeeklyDay2Check
        '
        Me.WeeklyDay2Check.AutoSize = True
        Me.WeeklyDay2Check.Enabled = False
        Me.WeeklyDay2Check.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyDay2Check.Location = New System.Drawing.Point(112, 165)
        Me.WeeklyDay2Check.Name = "JOB_STATE_FAILED"
        Me.WeeklyDay2Check.Size = New System.Drawing.Size(64, 17)
        Me.WeeklyDay2Check.TabIndex = 29
        Me.WeeklyDay2Check.Text = "TUESDAY"
        Me.WeeklyDay2Check.UseVisualStyleBackColor = True
        '
        'WeeklyDay3Check
        '
        Me.WeeklyDay3Check.AutoSize = True
        Me.WeeklyDay3Check.Enabled = False
        Me.WeeklyDay3Check.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeeklyDay3Check.Location = New System.Drawing.Point(182, 165)
        Me.WeeklyDay3Check.Name = "JOB_STATE_INFO"
        Me.WeeklyDay3Check.Size = New System.Drawing.Size(67, 17)
        Me.WeeklyDay3Check.TabIndex = 30
        Me.WeeklyDay3Check.Text = "MONDAY"
        Me.WeeklyDay3Check.UseVisualStyleBackColor = True
        '
        'RecipientsTab
        '
        Me.RecipientsTab.Controls.Add(Me.RecipientsGroup)
        Me.RecipientsTab.Location = New System.Drawing.Point(4, 5)
        Me.RecipientsTab.Name = "JOBS_TO_DO_LISTBOX"
        Me.RecipientsTab.Size = New System.Drawing.Size(425, 364)
        Me.RecipientsTab.TabIndex = 4
        Me.RecipientsTab.Text = "REPORT_TAB_PAGE"
        Me.RecipientsTab.UseVisualStyleBackColor = True
        '
        'RecipientsGroup
        '
        Me.RecipientsGroup.Controls.Add(Me.RecipientsLabel)
        Me.RecipientsGroup.Controls.Add(Me.AddRecipientButton)
        Me.RecipientsGroup.Controls.Add(Me.RecipientsNextButton)
        Me.RecipientsGroup.Controls.Add(Me.RecipientsCountLabel)
        Me.RecipientsGroup.Controls.Add(Me.RecipientsBackButton)
        Me.RecipientsGroup.Controls.Add(Me.RecipientKindList)
        Me.RecipientsGroup.Controls.Add(Me.RecipientsGrid)
        Me.RecipientsGroup.Controls.Add(Me.RecipientsHintLabel)
        Me.RecipientsGroup.Controls.Add(Me.RemoveRecipientButton)
        Me.RecipientsGroup.Controls.Add(Me.RecipientTextBox)
        Me.RecipientsGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientsGroup.Location = New System.Drawing.Point(8, 3)
        Me.RecipientsGroup.Name = "JOBS_TO_DO_LISTBOX"
        Me.RecipientsGroup.Size = New System.Drawing.Size(410, 350)
        Me.RecipientsGroup.TabIndex = 27
        Me.RecipientsGroup.TabStop = False
        Me.RecipientsGroup.Text = "REPORT_BOX"
        '
        'RecipientsLabel
        '
        Me.RecipientsLabel.AutoSize = True
        Me.RecipientsLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientsLabel.Location = New System.Drawing.Point(6, 26)
        Me.RecipientsLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.RecipientsLabel.Name = "label23"
        Me.RecipientsLabel.Size = New System.Drawing.Size(327, 26)
        Me.RecipientsLabel.TabIndex = 19
        Me.RecipientsLabel.Text = "REPORT_EXPLANATORY_LABEL"
        '
        'AddRecipientButton
        '
        Me.AddRecipientButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddRecipientButton.Location = New System.Drawing.Point(9, 113)
        Me.AddRecipientButton.Name = "DELETE_MAIL_BUTTON"
        Me.AddRecipientButton.Size = New System.Drawing.Size(75, 23)
        Me.AddRecipientButton.TabIndex = 26
        Me.AddRecipientButton.Text = "DELETE"
        Me.AddRecipientButton.UseVisualStyleBackColor = True
        '
        'RecipientsNextButton
        '
        Me.RecipientsNextButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientsNextButton.Location = New System.Drawing.Point(329, 321)
        Me.RecipientsNextButton.Name = "CANCEL11"
        Me.RecipientsNextButton.Size = New System.Drawing.Size(75, 23)
        Me.RecipientsNextButton.TabIndex = 14
        Me.RecipientsNextButton.Text = "CANCEL"
        Me.RecipientsNextButton.UseVisualStyleBackColor = True
        '
        'RecipientsCountLabel
        '
        Me.RecipientsCountLabel.AutoSize = True
        Me.RecipientsCountLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientsCountLabel.Location = New System.Drawing.Point(202, 68)
        Me.RecipientsCountLabel.Name = "MAIL4_ADDRESS_LABEL"
        Me.RecipientsCountLabel.Size = New System.Drawing.Size(31, 13)
        Me.RecipientsCountLabel.TabIndex = 25
        Me.RecipientsCountLabel.Text = "TYPE"
        '
        'RecipientsBackButton
        '
        Me.RecipientsBackButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientsBackButton.Location = New System.Drawing.Point(248, 321)
        Me.RecipientsBackButton.Name = "ADD_MAIL_BUTTON"
        Me.RecipientsBackButton.Size = New System.Drawing.Size(75, 23)
        Me.RecipientsBackButton.TabIndex = 15
        Me.RecipientsBackButton.Text = "ADD_BUTTON"
        Me.RecipientsBackButton.UseVisualStyleBackColor = True
        '
        'RecipientKindList
        '
        Me.RecipientKindList.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientKindList.FormattingEnabled = True
        Me.RecipientKindList.Items.AddRange(New Object() {"ACTUAL_DIRECTORY", "OTHER_DIRECTORY"})
        Me.RecipientKindList.Location = New System.Drawing.Point(205, 88)
        Me.RecipientKindList.Name = "field804"
        Me.RecipientKindList.Size = New System.Drawing.Size(120, 30)
        Me.RecipientKindList.TabIndex = 24
        '
        'RecipientsGrid
        '
        Me.RecipientsGrid.AllowUserToAddRows = False
        Me.RecipientsGrid.AllowUserToDeleteRows = False
        Me.RecipientsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.RecipientsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RecipientsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EmailColumn, Me.DescriptionColumn})
        Me.RecipientsGrid.Location = New System.Drawing.Point(9, 161)
        Me.RecipientsGrid.Name = "DESTINATION_MAIL_ADDRESS_GRIDVIEW"
        Me.RecipientsGrid.RowHeadersWidth = 10
        Me.RecipientsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RecipientsGrid.Size = New System.Drawing.Size(382, 85)
        Me.RecipientsGrid.TabIndex = 20
        '
        'EmailColumn
        '
        Me.EmailColumn.HeaderText = "MAIL_ADDRESS_COLUMN"
        Me.EmailColumn.Name = "MAIL_ADRESS_COLUMN"
        Me.EmailColumn.ReadOnly = True
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.HeaderText = "TYPE_COLUMN"
        Me.DescriptionColumn.Name = "TYPE_COLUMN"
        Me.DescriptionColumn.ReadOnly = True
        '
        'RecipientsHintLabel
        '
        Me.RecipientsHintLabel.AutoSize = True
        Me.RecipientsHintLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientsHintLabel.Location = New System.Drawing.Point(9, 68)
        Me.RecipientsHintLabel.Name = "description8"
        Me.RecipientsHintLabel.Size = New System.Drawing.Size(45, 13)
        Me.RecipientsHintLabel.TabIndex = 23
        Me.RecipientsHintLabel.Text = "E_MAIL"
        '
        'RemoveRecipientButton
        '
        Me.RemoveRecipientButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveRecipientButton.Location = New System.Drawing.Point(9, 253)
        Me.RemoveRecipientButton.Name = "ADD_MAIL_ADDRESS"
        Me.RemoveRecipientButton.Size = New System.Drawing.Size(75, 23)
        Me.RemoveRecipientButton.TabIndex = 21
        Me.RemoveRecipientButton.Text = "ADD"
        Me.RemoveRecipientButton.UseVisualStyleBackColor = True
        '
        'RecipientTextBox
        '
        Me.RecipientTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientTextBox.Location = New System.Drawing.Point(9, 87)
        Me.RecipientTextBox.Name = "DESTINATION_MAIL_ADDRESS"
        Me.RecipientTextBox.Size = New System.Drawing.Size(189, 20)
        Me.RecipientTextBox.TabIndex = 22
        '
        'FilesTab
        '
        Me.FilesTab.Controls.Add(Me.FilesGroup)
        Me.FilesTab.Location = New System.Drawing.Point(4, 5)
        Me.FilesTab.Name = "CONFIRM_DONE_RADIOBUTTON"
        Me.FilesTab.Size = New System.Drawing.Size(425, 364)
        Me.FilesTab.TabIndex = 5
        Me.FilesTab.Text = "MOVE_JOB_DESCRIPTION_TAB_PAGE"
        Me.FilesTab.UseVisualStyleBackColor = True
        '
        'FilesGroup
        '
        Me.FilesGroup.Controls.Add(Me.FilesLabel)
        Me.FilesGroup.Controls.Add(Me.FileNameLabel)
        Me.FilesGroup.Controls.Add(Me.FilesBackButton)
        Me.FilesGroup.Controls.Add(Me.FileNameTextBox)
        Me.FilesGroup.Controls.Add(Me.SaveJobButton)
        Me.FilesGroup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilesGroup.Location = New System.Drawing.Point(8, 3)
        Me.FilesGroup.Name = "Move_Archive_folder_Choice_Box"
        Me.FilesGroup.Size = New System.Drawing.Size(410, 350)
        Me.FilesGroup.TabIndex = 20
        Me.FilesGroup.TabStop = False
        Me.FilesGroup.Text = "MOVE_JOB_DESCRIPTION_BOX"
        '
        'FilesLabel
        '
        Me.FilesLabel.AutoSize = True
        Me.FilesLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilesLabel.Location = New System.Drawing.Point(6, 26)
        Me.FilesLabel.MaximumSize = New System.Drawing.Size(350, 0)
        Me.FilesLabel.Name = "label17"
        Me.FilesLabel.Size = New System.Drawing.Size(336, 26)
        Me.FilesLabel.TabIndex = 16
        Me.FilesLabel.Text = "DESCRIPTION_LABEL_7"
        '
        'FileNameLabel
        '
        Me.FileNameLabel.AutoSize = True
        Me.FileNameLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameLabel.Location = New System.Drawing.Point(9, 69)
        Me.FileNameLabel.Name = "EXPLANATORY_LABEL6"
        Me.FileNameLabel.Size = New System.Drawing.Size(35, 13)
        Me.FileNameLabel.TabIndex = 19
        Me.FileNameLabel.Text = "PATH"
        '
        'FilesBackButton
        '
        Me.FilesBackButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilesBackButton.Location = New System.Drawing.Point(329, 321)
        Me.FilesBackButton.Name = "CANCEL3"
        Me.FilesBackButton.Size = New System.Drawing.Size(75, 23)
        Me.FilesBackButton.TabIndex = 15
        Me.FilesBackButton.Text = "CANCEL"
        Me.FilesBackButton.UseVisualStyleBackColor = True
        '
        'FileNameTextBox
        '
        Me.FileNameTextBox.Enabled = False
        Me.FileNameTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileNameTextBox.Location = New System.Drawing.Point(9, 88)
        Me.FileNameTextBox.Name = "BROWSE_BUTTON"
        Me.FileNameTextBox.Size = New System.Drawing.Size(296, 20)
        Me.FileNameTextBox.TabIndex = 18
        '
        'SaveJobButton
        '
        Me.SaveJobButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveJobButton.Location = New System.Drawing.Point(9, 127)
        Me.SaveJobButton.Name = "SAVE_BUTTON"
        Me.SaveJobButton.Size = New System.Drawing.Size(172, 23)
        Me.SaveJobButton.TabIndex = 17
        Me.SaveJobButton.Text = "SAVE"
        Me.SaveJobButton.UseVisualStyleBackColor = True
        '
        'JobScheduleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 373)
        Me.Controls.Add(Me.MainTabs)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "formCreateJob"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create a Schedule..."
        Me.MainTabs.ResumeLayout(False)
        Me.JobSelectTab.ResumeLayout(False)
        Me.JobSelectGroup.ResumeLayout(False)
        Me.JobSelectGroup.PerformLayout()
        Me.PathTab.ResumeLayout(False)
        Me.PathGroup.ResumeLayout(False)
        Me.PathGroup.PerformLayout()
        Me.SettingsTab.ResumeLayout(False)
        Me.SettingsGroup.ResumeLayout(False)
        Me.SettingsGroup.PerformLayout()
        CType(Me.IntervalTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RetryCountUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MonthUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DayUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScheduleTab.ResumeLayout(False)
        Me.ScheduleGroup.ResumeLayout(False)
        Me.ScheduleGroup.PerformLayout()
        Me.RecipientsTab.ResumeLayout(False)
        Me.RecipientsGroup.ResumeLayout(False)
        Me.RecipientsGroup.PerformLayout()
        CType(Me.RecipientsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilesTab.ResumeLayout(False)
        Me.FilesGroup.ResumeLayout(False)
        Me.FilesGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents JobSelectTab As System.Windows.Forms.TabPage
    Friend WithEvents JobSelectGroup As System.Windows.Forms.GroupBox
    Friend WithEvents JobSelectLabel As System.Windows.Forms.Label
    Friend WithEvents JobList As System.Windows.Forms.ListBox
    Friend WithEvents SelectJobButton As System.Windows.Forms.Button
    Friend WithEvents PathTab As System.Windows.Forms.TabPage
    Friend WithEvents PathGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents PathNoteLabel As System.Windows.Forms.Label
    Friend WithEvents ContinueButton As System.Windows.Forms.Button
    Friend WithEvents BrowseFolderButton As System.Windows.Forms.Button
    Friend WithEvents BackToJobsButton As System.Windows.Forms.Button
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SettingsTab As System.Windows.Forms.TabPage
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SettingsLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsNoteLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsNextButton As System.Windows.Forms.Button
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsBackButton As System.Windows.Forms.Button
    Friend WithEvents TrackLabel As System.Windows.Forms.Label
    Friend WithEvents IntervalTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents IntervalNoteLabel As System.Windows.Forms.Label
    Friend WithEvents RetryCountUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RetryCountLabel As System.Windows.Forms.Label
    Friend WithEvents DelayLabel As System.Windows.Forms.Label
    Friend WithEvents MonthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DayUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents ScheduleTab As System.Windows.Forms.TabPage
    Friend WithEvents ScheduleGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StartDateLabel As System.Windows.Forms.Label
    Friend WithEvents OnceDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToRecipientsButton As System.Windows.Forms.Button
    Friend WithEvents MonthlyDayList As System.Windows.Forms.ListBox
    Friend WithEvents ScheduleBackButton As System.Windows.Forms.Button
    Friend WithEvents WeekPositionList As System.Windows.Forms.ListBox
    Friend WithEvents TimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ScheduleNoteLabel As System.Windows.Forms.Label
    Friend WithEvents OnceRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklyDay7Check As System.Windows.Forms.CheckBox
    Friend WithEvents WeeklyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklyDay6Check As System.Windows.Forms.CheckBox
    Friend WithEvents MonthlyRadio As System.Windows.Forms.RadioButton
    Friend WithEvents WeeklyDay5Check As System.Windows.Forms.CheckBox
    Friend WithEvents WeeklyDay1Check As System.Windows.Forms.CheckBox
    Friend WithEvents WeeklyDay4Check As System.Windows.Forms.CheckBox
    Friend WithEvents WeeklyDay2Check As System.Windows.Forms.CheckBox
    Friend WithEvents WeeklyDay3Check As System.Windows.Forms.CheckBox
    Friend WithEvents RecipientsTab As System.Windows.Forms.TabPage
    Friend WithEvents RecipientsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RecipientsLabel As System.Windows.Forms.Label
    Friend WithEvents AddRecipientButton As System.Windows.Forms.Button
    Friend WithEvents RecipientsNextButton As System.Windows.Forms.Button
    Friend WithEvents RecipientsCountLabel As System.Windows.Forms.Label
    Friend WithEvents RecipientsBackButton As System.Windows.Forms.Button
    Friend WithEvents RecipientKindList As System.Windows.Forms.ListBox
    Friend WithEvents RecipientsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents EmailColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecipientsHintLabel As System.Windows.Forms.Label
    Friend WithEvents RemoveRecipientButton As System.Windows.Forms.Button
    Friend WithEvents RecipientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FilesTab As System.Windows.Forms.TabPage
    Friend WithEvents FilesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FilesLabel As System.Windows.Forms.Label
    Friend WithEvents FileNameLabel As System.Windows.Forms.Label
    Friend WithEvents FilesBackButton As System.Windows.Forms.Button
    Friend WithEvents FileNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveJobButton As System.Windows.Forms.Button
    Friend WithEvents FolderPicker As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents UseDefaultPathCheck As System.Windows.Forms.CheckBox
End Class
